Option Strict Off
Option Explicit On

Namespace DsArticulosTableAdapters
    
    Partial Public Class ArticulosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal CodFamilia As Decimal,  _
                    ByVal CodSubfamilia As Decimal,  _
                    ByVal Es_Inventariable As Boolean,  _
                    ByVal Cod_IVA_Compra As Decimal,  _
                    ByVal Uds_Iniciales As Decimal,  _
                    ByVal Importe_Inicial As Decimal,  _
                    ByVal Uds_Compra As Decimal,  _
                    ByVal Importe_Compra As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal Proveedor_Por_Defecto As Decimal,  _
                    ByVal Tipo_Envase_Unidad As String,  _
                    ByVal Uds_Por_Caja As Decimal,  _
                    ByVal Precio_Por_Caja As Decimal,  _
                    ByVal Emitir_Etiqueta As Boolean,  _
                    ByVal Descrip_Etiqueta_1 As String,  _
                    ByVal Descrip_Etiqueta_2 As String,  _
                    ByVal Descrip_Etiqueta_3 As String,  _
                    ByVal Proporcion_Ud_Superior As Decimal,  _
                    ByVal Precio_Venta_Ud_Superior As Decimal,  _
                    ByVal Es_Escandallado As Boolean,  _
                    ByVal Es_Autoescandallado As Boolean,  _
                    ByVal Uds_Escandalladas As Decimal,  _
                    ByVal Total_Escandallo_A_PMC As Decimal,  _
                    ByVal Total_Escandallo_A_UPC As Decimal,  _
                    ByVal Cambiar_PVP_Entrar_AlbaC As Boolean,  _
                    ByVal Por_Increm_Precio_1 As Decimal,  _
                    ByVal Por_Increm_Precio_2 As Decimal,  _
                    ByVal Por_Increm_Precio_3 As Decimal,  _
                    ByVal Por_Increm_Precio_4 As Decimal,  _
                    ByVal Por_Increm_Precio_5 As Decimal,  _
                    ByVal Tipo_Redondeo As Decimal,  _
                    ByVal Multiplo_Redondeo As Decimal,  _
                    ByVal No_Dto_Compra_Calculo_Coste As Boolean,  _
                    ByVal Cambiar_Precio_Si_Result_Mayor_Actual As Boolean,  _
                    ByVal Es_Coeficientes As Boolean,  _
                    ByVal Cod_Depto_Venta As Decimal,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Descripcion_Abreviada As String,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Display As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Descripcion_Graf_Lin_1 As String,  _
                    ByVal Descripcion_Graf_Lin_2 As String,  _
                    ByVal Descripcion_Graf_Lin_3 As String,  _
                    ByVal Color_Fondo As Integer,  _
                    ByVal Color_Letra As Integer,  _
                    ByVal Codigo_IVA_Venta As Decimal,  _
                    ByVal Impresora_Aux As String,  _
                    ByVal Es_Vendible As Boolean,  _
                    ByVal Es_Descripcion_Libre As Boolean,  _
                    ByVal Es_Confirmacion_Precio As Boolean,  _
                    ByVal Es_Peso As Boolean,  _
                    ByVal Es_Comisionable As Boolean,  _
                    ByVal Es_Articulo_Dos_Por_Uno As Boolean,  _
                    ByVal Es_No_Imprimir_Ticket_Si_Cero As Boolean,  _
                    ByVal Es_No_Avisar_Si_Precio_O_Uds_Cero As Boolean,  _
                    ByVal Es_Avisar_Modific_Precio_Peso As Boolean,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
                    ByVal Por_Comision1 As Decimal,  _
                    ByVal Por_Comision2 As Decimal,  _
                    ByVal Por_Comision3 As Decimal,  _
                    ByVal Por_Comision4 As Decimal,  _
                    ByVal Por_Comision5 As Decimal,  _
                    ByVal Descripcion_Proporcion_1 As String,  _
                    ByVal Es_Activar_Proporcion_2 As Boolean,  _
                    ByVal Es_Activar_Proporcion_3 As Boolean,  _
                    ByVal Es_Activar_Proporcion_4 As Boolean,  _
                    ByVal Es_Activar_Proporcion_5 As Boolean,  _
                    ByVal Es_Activar_Proporcion_6 As Boolean,  _
                    ByVal Es_Activar_Proporcion_7 As Boolean,  _
                    ByVal Es_Activar_Proporcion_8 As Boolean,  _
                    ByVal Es_Activar_Proporcion_9 As Boolean,  _
                    ByVal Cantidad_Descontar_Proporcion_2 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_3 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_4 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_5 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_6 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_7 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_8 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_9 As Decimal,  _
                    ByVal Descripcion_Proporcion_2 As String,  _
                    ByVal Descripcion_Proporcion_3 As String,  _
                    ByVal Descripcion_Proporcion_4 As String,  _
                    ByVal Descripcion_Proporcion_5 As String,  _
                    ByVal Descripcion_Proporcion_6 As String,  _
                    ByVal Descripcion_Proporcion_7 As String,  _
                    ByVal Descripcion_Proporcion_8 As String,  _
                    ByVal Descripcion_Proporcion_9 As String,  _
                    ByVal PVP1_Proporcion_2 As Decimal,  _
                    ByVal PVP1_Proporcion_3 As Decimal,  _
                    ByVal PVP1_Proporcion_4 As Decimal,  _
                    ByVal PVP1_Proporcion_5 As Decimal,  _
                    ByVal PVP1_Proporcion_6 As Decimal,  _
                    ByVal PVP1_Proporcion_7 As Decimal,  _
                    ByVal PVP1_Proporcion_8 As Decimal,  _
                    ByVal PVP1_Proporcion_9 As Decimal,  _
                    ByVal PVP2_Proporcion_2 As Decimal,  _
                    ByVal PVP2_Proporcion_3 As Decimal,  _
                    ByVal PVP2_Proporcion_4 As Decimal,  _
                    ByVal PVP2_Proporcion_5 As Decimal,  _
                    ByVal PVP2_Proporcion_6 As Decimal,  _
                    ByVal PVP2_Proporcion_7 As Decimal,  _
                    ByVal PVP2_Proporcion_8 As Decimal,  _
                    ByVal PVP2_Proporcion_9 As Decimal,  _
                    ByVal PVP3_Proporcion_2 As Decimal,  _
                    ByVal PVP3_Proporcion_3 As Decimal,  _
                    ByVal PVP3_Proporcion_4 As Decimal,  _
                    ByVal PVP3_Proporcion_5 As Decimal,  _
                    ByVal PVP3_Proporcion_6 As Decimal,  _
                    ByVal PVP3_Proporcion_7 As Decimal,  _
                    ByVal PVP3_Proporcion_8 As Decimal,  _
                    ByVal PVP3_Proporcion_9 As Decimal,  _
                    ByVal PVP4_Proporcion_2 As Decimal,  _
                    ByVal PVP4_Proporcion_3 As Decimal,  _
                    ByVal PVP4_Proporcion_4 As Decimal,  _
                    ByVal PVP4_Proporcion_5 As Decimal,  _
                    ByVal PVP4_Proporcion_6 As Decimal,  _
                    ByVal PVP4_Proporcion_7 As Decimal,  _
                    ByVal PVP4_Proporcion_8 As Decimal,  _
                    ByVal PVP4_Proporcion_9 As Decimal,  _
                    ByVal PVP5_Proporcion_2 As Decimal,  _
                    ByVal PVP5_Proporcion_3 As Decimal,  _
                    ByVal PVP5_Proporcion_4 As Decimal,  _
                    ByVal PVP5_Proporcion_5 As Decimal,  _
                    ByVal PVP5_Proporcion_6 As Decimal,  _
                    ByVal PVP5_Proporcion_7 As Decimal,  _
                    ByVal PVP5_Proporcion_8 As Decimal,  _
                    ByVal PVP5_Proporcion_9 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_2 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_3 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_4 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_5 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_6 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_7 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_8 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_9 As Decimal,  _
                    ByVal Codigo_Perfil_Comentario As Decimal,  _
                    ByVal Es_Combinable As Boolean,  _
                    ByVal Precio_Base_Combinado_1 As Decimal,  _
                    ByVal Precio_Base_Combinado_2 As Decimal,  _
                    ByVal Precio_Base_Combinado_3 As Decimal,  _
                    ByVal Precio_Base_Combinado_4 As Decimal,  _
                    ByVal Precio_Base_Combinado_5 As Decimal,  _
                    ByVal Precio_Aux_Combinado_1 As Decimal,  _
                    ByVal Precio_Aux_Combinado_2 As Decimal,  _
                    ByVal Precio_Aux_Combinado_3 As Decimal,  _
                    ByVal Precio_Aux_Combinado_4 As Decimal,  _
                    ByVal Precio_Aux_Combinado_5 As Decimal,  _
                    ByVal Es_Activar_Siempre_Combinado As Boolean,  _
                    ByVal Obligatoriedad_Combinado As Decimal,  _
                    ByVal Tipo_Asociacion_Combinado As Decimal,  _
                    ByVal Codigo_Depto_Asoc_Combinado As Decimal,  _
                    ByVal Codigo_Maxipantalla_Asoc_Combinado As Decimal,  _
                    ByVal Es_Articulo_Con_Puntos As Boolean,  _
                    ByVal Puntos_Extra As Decimal,  _
                    ByVal Puntos_Por_Cada_X_Importe As Decimal,  _
                    ByVal Puntos_Regalar_Y_Puntos As Decimal,  _
                    ByVal Es_Articulo_Regalo As Boolean,  _
                    ByVal Puntos_Necesarios_Articulo_Regalo As Decimal,  _
                    ByVal Es_Modificado_Etiquetas As Boolean,  _
                    ByVal Es_PlatoDeMenu As Boolean,  _
                    ByVal CodigoAsocMenu As Decimal,  _
                    ByVal CodigoAsocFastFood As Decimal,  _
                    ByVal Descripcion_Combinado As String,  _
                    ByVal UltimaFechaUPC As Date,  _
                    ByVal ActivarComentAuto As Boolean,  _
                    ByVal Precio_Modificable As Boolean,  _
                    ByVal SDO_Por_Cada_Unidad As Decimal,  _
                    ByVal SDO_Aplicar_x_Unidades As Decimal,  _
                    ByVal SDO_Tipo_Aplicar As Decimal,  _
                    ByVal SDO_Plu_Aplicar As Decimal,  _
                    ByVal SDO_Depar_Aplicar As Decimal,  _
                    ByVal SDO_Tipo_Precio_Aplicar As Decimal,  _
                    ByVal SDO_Desc_Texto_Oferta As String,  _
                    ByVal Tipo_Escandallo As Decimal,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Perfil_Trazabilidad As Decimal,  _
                    ByVal Bloqueo_Compras As Boolean,  _
                    ByVal Bloqueo_Ventas As Boolean,  _
                    ByVal Codigo_Marca As Decimal,  _
                    ByVal Codigo_TipoArticulo As Decimal,  _
                    ByVal Motivo_Bloqueo_Compras As String,  _
                    ByVal Motivo_Bloqueo_Ventas As String,  _
                    ByVal Observaciones_Factur As String,  _
                    ByVal Es_Articulo_Vendible_Gestion As Boolean,  _
                    ByVal Es_Articulo_Vendible_TPV As Boolean,  _
                    ByVal PuntoVerde_Importe As Decimal,  _
                    ByVal PuntoVerde_IncluirEnElPrecio As Boolean,  _
                    ByVal PuntoVerde_Por_Importe_Porcentaje As Decimal,  _
                    ByVal PuntoVerde_Porcentaje As Decimal,  _
                    ByVal Activar_Coste_Manual_En_Ventas As Boolean,  _
                    ByVal Coste_Manual As Decimal,  _
                    ByVal Fecha_Inicial_Oferta As Date,  _
                    ByVal Fecha_Final_Oferta As Date,  _
                    ByVal Tipo_Oferta_Activa As Decimal,  _
                    ByVal Oferta1_Precio As Decimal,  _
                    ByVal Oferta1_Dto As Decimal,  _
                    ByVal Oferta2_Cada_x_Uds As Decimal,  _
                    ByVal Oferta2_x_Uds_Regalo As Decimal,  _
                    ByVal Oferta2_Plu_Regalo As Decimal,  _
                    ByVal Oferta2_Descrip_Regalo As String,  _
                    ByVal Oferta3_Primeras_x_Uds As Decimal,  _
                    ByVal Oferta3_TipoPrecio_Primeras As Decimal,  _
                    ByVal Oferta3_Precio_Primeras As Decimal,  _
                    ByVal Oferta3_Siguientes_x_Uds As Decimal,  _
                    ByVal Oferta3_Precio_Siguientes As Decimal,  _
                    ByVal Oferta4_Cada_x_Uds As Decimal,  _
                    ByVal Oferta4_Precio As Decimal,  _
                    ByVal ArticuloModificado As Boolean,  _
                    ByVal Tara As Decimal,  _
                    ByVal Adulto_Menos As Decimal,  _
                    ByVal Articulo_Entrada As Boolean,  _
                    ByVal Tipo_Precio_Consumicion As Decimal,  _
                    ByVal Numero_Consumiciones_Entrada As Decimal,  _
                    ByVal Articulo_Apto_Menores As Boolean,  _
                    ByVal Articulo_Con_Num_Serie As Boolean,  _
                    ByVal Comentario_TipoEntrada1 As String,  _
                    ByVal Comentario_TipoEntrada2 As String,  _
                    ByVal Comentario_TipoEntrada3 As String,  _
                    ByVal Pedir_Relaciones_Publicas As Boolean,  _
                    ByVal Opcion_Impresion_Entradas As Decimal,  _
                    ByVal Disenyo_Entradas As String,  _
                    ByVal Opcion_Impresion_Consumiciones As Decimal,  _
                    ByVal Disenyo_Consumiciones As String,  _
                    ByVal Numero_Prendas As Decimal,  _
                    ByVal Es_Guardarropa As Boolean,  _
                    ByVal Num_Impresiones_Guardarropa As Decimal,  _
                    ByVal Codigo_ConfigGuardarropa As Decimal,  _
                    ByVal CodigoAsocBono As Decimal,  _
                    ByVal CodigoAsocTratamiento As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Articulo_ConRebajas As Boolean,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Descrip_Etiqueta_4 As String,  _
                    ByVal Descrip_Etiqueta_5 As String,  _
                    ByVal Descrip_Etiqueta_6 As String,  _
                    ByVal Dto_Rebajas_1 As Decimal,  _
                    ByVal Dto_Rebajas_2 As Decimal,  _
                    ByVal Dto_Rebajas_3 As Decimal,  _
                    ByVal Precio_Rebajas_1 As Decimal,  _
                    ByVal Precio_Rebajas_2 As Decimal,  _
                    ByVal Precio_Rebajas_3 As Decimal,  _
                    ByVal Sumar_Restar_AlFinal As Decimal,  _
                    ByVal Temporada As String,  _
                    ByVal Aplicar_Precio_PorTyc As Boolean,  _
                    ByVal Activar_DefinicionTyC_1 As Boolean,  _
                    ByVal Activar_DefinicionTyC_2 As Boolean,  _
                    ByVal Activar_DefinicionTyC_3 As Boolean,  _
                    ByVal Nombre_DefinicionTyC_1 As String,  _
                    ByVal Nombre_DefinicionTyC_2 As String,  _
                    ByVal Nombre_DefinicionTyC_3 As String,  _
                    ByVal Control_Precios_Albaranes As Boolean,  _
                    ByVal Modelo As String,  _
                    ByVal Libre1 As Boolean,  _
                    ByVal Libre2 As Boolean,  _
                    ByVal Libre3 As Boolean,  _
                    ByVal Oferta5_Desde_x_Uds_1 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_1 As Decimal,  _
                    ByVal Oferta5_Precio_1 As Decimal,  _
                    ByVal Oferta5_Descuento_1 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_2 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_2 As Decimal,  _
                    ByVal Oferta5_Precio_2 As Decimal,  _
                    ByVal Oferta5_Descuento_2 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_3 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_3 As Decimal,  _
                    ByVal Oferta5_Precio_3 As Decimal,  _
                    ByVal Oferta5_Descuento_3 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_4 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_4 As Decimal,  _
                    ByVal Oferta5_Precio_4 As Decimal,  _
                    ByVal Oferta5_Descuento_4 As Decimal,  _
                    ByVal CodigoAsocSugerencias As Decimal,  _
                    ByVal Articulo_Inactivo As Boolean,  _
                    ByVal Anyadir_Incremento_IVA As Boolean,  _
                    ByVal Trazabilidad_en_TPV As Boolean,  _
                    ByVal Coeficiente_PrePedidos As Decimal,  _
                    ByVal Tipo_Redondeo_PrePedidos As Decimal,  _
                    ByVal CodigoAsocPack As Decimal,  _
                    ByVal CodigoAsocPerfilSuplementos As Decimal,  _
                    ByVal Prefijo_Texto_Oferta As String,  _
                    ByVal Articulo_Web As Boolean,  _
                    ByVal ArticuloDestacable_Web As Boolean,  _
                    ByVal PerfilComentarios_Jalsavelnda As Decimal,  _
                    ByVal PerfilSuplementos_Jalsavelnda As Decimal,  _
                    ByVal Articulo_Con_Alergias As Boolean,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Tyc As Boolean,  _
                    ByVal Cuenta_PGC_Ventas As String,  _
                    ByVal Cuenta_PGC_Compras As String,  _
                    ByVal Es_Modificado_Etiquetas_PrecioDto_1 As Boolean,  _
                    ByVal Es_Modificado_Etiquetas_PrecioDto_2 As Boolean,  _
                    ByVal Es_Modificado_Etiquetas_PrecioDto_3 As Boolean,  _
                    ByVal Es_Modificado_Etiquetas_PrecioDto_4 As Boolean,  _
                    ByVal Es_Modificado_Etiquetas_PrecioDto_5 As Boolean,  _
                    ByVal Producto_Outlet As Boolean,  _
                    ByVal KeyWords As String,  _
                    ByVal DescAmpliada_Etiquetas As String,  _
                    ByVal Oferta2_Dep_Regalo As Decimal,  _
                    ByVal Descripcion_Ampliada As String,  _
                    ByVal Descripcion_Adicional As String,  _
                    ByVal PerfilComentarios_SyleNex As Decimal,  _
                    ByVal RutaGrafico_SyleNex As String,  _
                    ByVal ForzarComentarioLibre_SyleNex As Boolean,  _
                    ByVal NO_VenderComoInvitacion As Boolean,  _
                    ByVal Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal RegimenIvaForzado As Integer,  _
                    ByVal FechaUltimaModificacion As Date,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_CodFamilia As Decimal,  _
                    ByVal Original_CodSubfamilia As Decimal,  _
                    ByVal Original_Es_Inventariable As Boolean,  _
                    ByVal Original_Cod_IVA_Compra As Decimal,  _
                    ByVal Original_Uds_Iniciales As Decimal,  _
                    ByVal Original_Importe_Inicial As Decimal,  _
                    ByVal Original_Uds_Compra As Decimal,  _
                    ByVal Original_Importe_Compra As Decimal,  _
                    ByVal Original_PMC As Decimal,  _
                    ByVal Original_UPC As Decimal,  _
                    ByVal Original_Proveedor_Por_Defecto As Decimal,  _
                    ByVal Original_Tipo_Envase_Unidad As String,  _
                    ByVal Original_Uds_Por_Caja As Decimal,  _
                    ByVal Original_Precio_Por_Caja As Decimal,  _
                    ByVal Original_Emitir_Etiqueta As Boolean,  _
                    ByVal Original_Descrip_Etiqueta_1 As String,  _
                    ByVal Original_Descrip_Etiqueta_2 As String,  _
                    ByVal Original_Descrip_Etiqueta_3 As String,  _
                    ByVal Original_Proporcion_Ud_Superior As Decimal,  _
                    ByVal Original_Precio_Venta_Ud_Superior As Decimal,  _
                    ByVal Original_Es_Escandallado As Boolean,  _
                    ByVal Original_Es_Autoescandallado As Boolean,  _
                    ByVal Original_Uds_Escandalladas As Decimal,  _
                    ByVal Original_Total_Escandallo_A_PMC As Decimal,  _
                    ByVal Original_Total_Escandallo_A_UPC As Decimal,  _
                    ByVal Original_Cambiar_PVP_Entrar_AlbaC As Boolean,  _
                    ByVal Original_Por_Increm_Precio_1 As Decimal,  _
                    ByVal Original_Por_Increm_Precio_2 As Decimal,  _
                    ByVal Original_Por_Increm_Precio_3 As Decimal,  _
                    ByVal Original_Por_Increm_Precio_4 As Decimal,  _
                    ByVal Original_Por_Increm_Precio_5 As Decimal,  _
                    ByVal Original_Tipo_Redondeo As Decimal,  _
                    ByVal Original_Multiplo_Redondeo As Decimal,  _
                    ByVal Original_No_Dto_Compra_Calculo_Coste As Boolean,  _
                    ByVal Original_Cambiar_Precio_Si_Result_Mayor_Actual As Boolean,  _
                    ByVal Original_Es_Coeficientes As Boolean,  _
                    ByVal Original_Cod_Depto_Venta As Decimal,  _
                    ByVal Original_Ruta_Grafico As String,  _
                    ByVal Original_Descripcion_Abreviada As String,  _
                    ByVal Original_Descripcion_Ticket As String,  _
                    ByVal Original_Descripcion_Display As String,  _
                    ByVal Original_Descripcion_Cocina As String,  _
                    ByVal Original_Descripcion_Graf_Lin_1 As String,  _
                    ByVal Original_Descripcion_Graf_Lin_2 As String,  _
                    ByVal Original_Descripcion_Graf_Lin_3 As String,  _
                    ByVal Original_Color_Fondo As Integer,  _
                    ByVal Original_Color_Letra As Integer,  _
                    ByVal Original_Codigo_IVA_Venta As Decimal,  _
                    ByVal Original_Impresora_Aux As String,  _
                    ByVal Original_Es_Vendible As Boolean,  _
                    ByVal Original_Es_Descripcion_Libre As Boolean,  _
                    ByVal Original_Es_Confirmacion_Precio As Boolean,  _
                    ByVal Original_Es_Peso As Boolean,  _
                    ByVal Original_Es_Comisionable As Boolean,  _
                    ByVal Original_Es_Articulo_Dos_Por_Uno As Boolean,  _
                    ByVal Original_Es_No_Imprimir_Ticket_Si_Cero As Boolean,  _
                    ByVal Original_Es_No_Avisar_Si_Precio_O_Uds_Cero As Boolean,  _
                    ByVal Original_Es_Avisar_Modific_Precio_Peso As Boolean,  _
                    ByVal Original_PVP1 As Decimal,  _
                    ByVal Original_PVP2 As Decimal,  _
                    ByVal Original_PVP3 As Decimal,  _
                    ByVal Original_PVP4 As Decimal,  _
                    ByVal Original_PVP5 As Decimal,  _
                    ByVal Original_Por_Comision1 As Decimal,  _
                    ByVal Original_Por_Comision2 As Decimal,  _
                    ByVal Original_Por_Comision3 As Decimal,  _
                    ByVal Original_Por_Comision4 As Decimal,  _
                    ByVal Original_Por_Comision5 As Decimal,  _
                    ByVal Original_Descripcion_Proporcion_1 As String,  _
                    ByVal Original_Es_Activar_Proporcion_2 As Boolean,  _
                    ByVal Original_Es_Activar_Proporcion_3 As Boolean,  _
                    ByVal Original_Es_Activar_Proporcion_4 As Boolean,  _
                    ByVal Original_Es_Activar_Proporcion_5 As Boolean,  _
                    ByVal Original_Es_Activar_Proporcion_6 As Boolean,  _
                    ByVal Original_Es_Activar_Proporcion_7 As Boolean,  _
                    ByVal Original_Es_Activar_Proporcion_8 As Boolean,  _
                    ByVal Original_Es_Activar_Proporcion_9 As Boolean,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_2 As Decimal,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_3 As Decimal,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_4 As Decimal,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_5 As Decimal,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_6 As Decimal,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_7 As Decimal,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_8 As Decimal,  _
                    ByVal Original_Cantidad_Descontar_Proporcion_9 As Decimal,  _
                    ByVal Original_Descripcion_Proporcion_2 As String,  _
                    ByVal Original_Descripcion_Proporcion_3 As String,  _
                    ByVal Original_Descripcion_Proporcion_4 As String,  _
                    ByVal Original_Descripcion_Proporcion_5 As String,  _
                    ByVal Original_Descripcion_Proporcion_6 As String,  _
                    ByVal Original_Descripcion_Proporcion_7 As String,  _
                    ByVal Original_Descripcion_Proporcion_8 As String,  _
                    ByVal Original_Descripcion_Proporcion_9 As String,  _
                    ByVal Original_PVP1_Proporcion_2 As Decimal,  _
                    ByVal Original_PVP1_Proporcion_3 As Decimal,  _
                    ByVal Original_PVP1_Proporcion_4 As Decimal,  _
                    ByVal Original_PVP1_Proporcion_5 As Decimal,  _
                    ByVal Original_PVP1_Proporcion_6 As Decimal,  _
                    ByVal Original_PVP1_Proporcion_7 As Decimal,  _
                    ByVal Original_PVP1_Proporcion_8 As Decimal,  _
                    ByVal Original_PVP1_Proporcion_9 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_2 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_3 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_4 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_5 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_6 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_7 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_8 As Decimal,  _
                    ByVal Original_PVP2_Proporcion_9 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_2 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_3 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_4 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_5 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_6 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_7 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_8 As Decimal,  _
                    ByVal Original_PVP3_Proporcion_9 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_2 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_3 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_4 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_5 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_6 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_7 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_8 As Decimal,  _
                    ByVal Original_PVP4_Proporcion_9 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_2 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_3 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_4 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_5 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_6 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_7 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_8 As Decimal,  _
                    ByVal Original_PVP5_Proporcion_9 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_2 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_3 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_4 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_5 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_6 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_7 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_8 As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion_9 As Decimal,  _
                    ByVal Original_Codigo_Perfil_Comentario As Decimal,  _
                    ByVal Original_Es_Combinable As Boolean,  _
                    ByVal Original_Precio_Base_Combinado_1 As Decimal,  _
                    ByVal Original_Precio_Base_Combinado_2 As Decimal,  _
                    ByVal Original_Precio_Base_Combinado_3 As Decimal,  _
                    ByVal Original_Precio_Base_Combinado_4 As Decimal,  _
                    ByVal Original_Precio_Base_Combinado_5 As Decimal,  _
                    ByVal Original_Precio_Aux_Combinado_1 As Decimal,  _
                    ByVal Original_Precio_Aux_Combinado_2 As Decimal,  _
                    ByVal Original_Precio_Aux_Combinado_3 As Decimal,  _
                    ByVal Original_Precio_Aux_Combinado_4 As Decimal,  _
                    ByVal Original_Precio_Aux_Combinado_5 As Decimal,  _
                    ByVal Original_Es_Activar_Siempre_Combinado As Boolean,  _
                    ByVal Original_Obligatoriedad_Combinado As Decimal,  _
                    ByVal Original_Tipo_Asociacion_Combinado As Decimal,  _
                    ByVal Original_Codigo_Depto_Asoc_Combinado As Decimal,  _
                    ByVal Original_Codigo_Maxipantalla_Asoc_Combinado As Decimal,  _
                    ByVal Original_Es_Articulo_Con_Puntos As Boolean,  _
                    ByVal Original_Puntos_Extra As Decimal,  _
                    ByVal Original_Puntos_Por_Cada_X_Importe As Decimal,  _
                    ByVal Original_Puntos_Regalar_Y_Puntos As Decimal,  _
                    ByVal Original_Es_Articulo_Regalo As Boolean,  _
                    ByVal Original_Puntos_Necesarios_Articulo_Regalo As Decimal,  _
                    ByVal Original_Es_Modificado_Etiquetas As Boolean,  _
                    ByVal Original_Es_PlatoDeMenu As Boolean,  _
                    ByVal Original_CodigoAsocMenu As Decimal,  _
                    ByVal Original_CodigoAsocFastFood As Decimal,  _
                    ByVal Original_Descripcion_Combinado As String,  _
                    ByVal Original_UltimaFechaUPC As Date,  _
                    ByVal Original_ActivarComentAuto As Boolean,  _
                    ByVal Original_Precio_Modificable As Boolean,  _
                    ByVal Original_SDO_Por_Cada_Unidad As Decimal,  _
                    ByVal Original_SDO_Aplicar_x_Unidades As Decimal,  _
                    ByVal Original_SDO_Tipo_Aplicar As Decimal,  _
                    ByVal Original_SDO_Plu_Aplicar As Decimal,  _
                    ByVal Original_SDO_Depar_Aplicar As Decimal,  _
                    ByVal Original_SDO_Tipo_Precio_Aplicar As Decimal,  _
                    ByVal Original_SDO_Desc_Texto_Oferta As String,  _
                    ByVal Original_Tipo_Escandallo As Decimal,  _
                    ByVal Original_Articulo_Trazabilidad As Boolean,  _
                    ByVal Original_Perfil_Trazabilidad As Decimal,  _
                    ByVal Original_Bloqueo_Compras As Boolean,  _
                    ByVal Original_Bloqueo_Ventas As Boolean,  _
                    ByVal Original_Codigo_Marca As Decimal,  _
                    ByVal Original_Codigo_TipoArticulo As Decimal,  _
                    ByVal Original_Motivo_Bloqueo_Compras As String,  _
                    ByVal Original_Motivo_Bloqueo_Ventas As String,  _
                    ByVal Original_Observaciones_Factur As String,  _
                    ByVal Original_Es_Articulo_Vendible_Gestion As Boolean,  _
                    ByVal Original_Es_Articulo_Vendible_TPV As Boolean,  _
                    ByVal Original_PuntoVerde_Importe As Decimal,  _
                    ByVal Original_PuntoVerde_IncluirEnElPrecio As Boolean,  _
                    ByVal Original_PuntoVerde_Por_Importe_Porcentaje As Decimal,  _
                    ByVal Original_PuntoVerde_Porcentaje As Decimal,  _
                    ByVal Original_Activar_Coste_Manual_En_Ventas As Boolean,  _
                    ByVal Original_Coste_Manual As Decimal,  _
                    ByVal Original_Fecha_Inicial_Oferta As Date,  _
                    ByVal Original_Fecha_Final_Oferta As Date,  _
                    ByVal Original_Tipo_Oferta_Activa As Decimal,  _
                    ByVal Original_Oferta1_Precio As Decimal,  _
                    ByVal Original_Oferta1_Dto As Decimal,  _
                    ByVal Original_Oferta2_Cada_x_Uds As Decimal,  _
                    ByVal Original_Oferta2_x_Uds_Regalo As Decimal,  _
                    ByVal Original_Oferta2_Plu_Regalo As Decimal,  _
                    ByVal Original_Oferta2_Descrip_Regalo As String,  _
                    ByVal Original_Oferta3_Primeras_x_Uds As Decimal,  _
                    ByVal Original_Oferta3_TipoPrecio_Primeras As Decimal,  _
                    ByVal Original_Oferta3_Precio_Primeras As Decimal,  _
                    ByVal Original_Oferta3_Siguientes_x_Uds As Decimal,  _
                    ByVal Original_Oferta3_Precio_Siguientes As Decimal,  _
                    ByVal Original_Oferta4_Cada_x_Uds As Decimal,  _
                    ByVal Original_Oferta4_Precio As Decimal,  _
                    ByVal Original_ArticuloModificado As Boolean,  _
                    ByVal Original_Tara As Decimal,  _
                    ByVal Original_Adulto_Menos As Decimal,  _
                    ByVal Original_Articulo_Entrada As Boolean,  _
                    ByVal Original_Tipo_Precio_Consumicion As Decimal,  _
                    ByVal Original_Numero_Consumiciones_Entrada As Decimal,  _
                    ByVal Original_Articulo_Apto_Menores As Boolean,  _
                    ByVal Original_Articulo_Con_Num_Serie As Boolean,  _
                    ByVal Original_Comentario_TipoEntrada1 As String,  _
                    ByVal Original_Comentario_TipoEntrada2 As String,  _
                    ByVal Original_Comentario_TipoEntrada3 As String,  _
                    ByVal Original_Pedir_Relaciones_Publicas As Boolean,  _
                    ByVal Original_Opcion_Impresion_Entradas As Decimal,  _
                    ByVal Original_Disenyo_Entradas As String,  _
                    ByVal Original_Opcion_Impresion_Consumiciones As Decimal,  _
                    ByVal Original_Disenyo_Consumiciones As String,  _
                    ByVal Original_Numero_Prendas As Decimal,  _
                    ByVal Original_Es_Guardarropa As Boolean,  _
                    ByVal Original_Num_Impresiones_Guardarropa As Decimal,  _
                    ByVal Original_Codigo_ConfigGuardarropa As Decimal,  _
                    ByVal Original_CodigoAsocBono As Decimal,  _
                    ByVal Original_CodigoAsocTratamiento As Decimal,  _
                    ByVal Original_Producto_Servicio As Decimal,  _
                    ByVal Original_Articulo_ConRebajas As Boolean,  _
                    ByVal Original_Articulo_TyC As Boolean,  _
                    ByVal Original_Descrip_Etiqueta_4 As String,  _
                    ByVal Original_Descrip_Etiqueta_5 As String,  _
                    ByVal Original_Descrip_Etiqueta_6 As String,  _
                    ByVal Original_Dto_Rebajas_1 As Decimal,  _
                    ByVal Original_Dto_Rebajas_2 As Decimal,  _
                    ByVal Original_Dto_Rebajas_3 As Decimal,  _
                    ByVal Original_Precio_Rebajas_1 As Decimal,  _
                    ByVal Original_Precio_Rebajas_2 As Decimal,  _
                    ByVal Original_Precio_Rebajas_3 As Decimal,  _
                    ByVal Original_Sumar_Restar_AlFinal As Decimal,  _
                    ByVal Original_Temporada As String,  _
                    ByVal Original_Aplicar_Precio_PorTyc As Boolean,  _
                    ByVal Original_Activar_DefinicionTyC_1 As Boolean,  _
                    ByVal Original_Activar_DefinicionTyC_2 As Boolean,  _
                    ByVal Original_Activar_DefinicionTyC_3 As Boolean,  _
                    ByVal Original_Nombre_DefinicionTyC_1 As String,  _
                    ByVal Original_Nombre_DefinicionTyC_2 As String,  _
                    ByVal Original_Nombre_DefinicionTyC_3 As String,  _
                    ByVal Original_Control_Precios_Albaranes As Boolean,  _
                    ByVal Original_Modelo As String,  _
                    ByVal Original_Libre1 As Boolean,  _
                    ByVal Original_Libre2 As Boolean,  _
                    ByVal Original_Libre3 As Boolean,  _
                    ByVal Original_Oferta5_Desde_x_Uds_1 As Decimal,  _
                    ByVal Original_Oferta5_Hasta_x_Uds_1 As Decimal,  _
                    ByVal Original_Oferta5_Precio_1 As Decimal,  _
                    ByVal Original_Oferta5_Descuento_1 As Decimal,  _
                    ByVal Original_Oferta5_Desde_x_Uds_2 As Decimal,  _
                    ByVal Original_Oferta5_Hasta_x_Uds_2 As Decimal,  _
                    ByVal Original_Oferta5_Precio_2 As Decimal,  _
                    ByVal Original_Oferta5_Descuento_2 As Decimal,  _
                    ByVal Original_Oferta5_Desde_x_Uds_3 As Decimal,  _
                    ByVal Original_Oferta5_Hasta_x_Uds_3 As Decimal,  _
                    ByVal Original_Oferta5_Precio_3 As Decimal,  _
                    ByVal Original_Oferta5_Descuento_3 As Decimal,  _
                    ByVal Original_Oferta5_Desde_x_Uds_4 As Decimal,  _
                    ByVal Original_Oferta5_Hasta_x_Uds_4 As Decimal,  _
                    ByVal Original_Oferta5_Precio_4 As Decimal,  _
                    ByVal Original_Oferta5_Descuento_4 As Decimal,  _
                    ByVal Original_CodigoAsocSugerencias As Decimal,  _
                    ByVal Original_Articulo_Inactivo As Boolean,  _
                    ByVal Original_Anyadir_Incremento_IVA As Boolean,  _
                    ByVal Original_Trazabilidad_en_TPV As Boolean,  _
                    ByVal Original_Coeficiente_PrePedidos As Decimal,  _
                    ByVal Original_Tipo_Redondeo_PrePedidos As Decimal,  _
                    ByVal Original_CodigoAsocPack As Decimal,  _
                    ByVal Original_CodigoAsocPerfilSuplementos As Decimal,  _
                    ByVal Original_Prefijo_Texto_Oferta As String,  _
                    ByVal Original_Articulo_Web As Boolean,  _
                    ByVal Original_ArticuloDestacable_Web As Boolean,  _
                    ByVal Original_PerfilComentarios_Jalsavelnda As Decimal,  _
                    ByVal Original_PerfilSuplementos_Jalsavelnda As Decimal,  _
                    ByVal Original_Articulo_Con_Alergias As Boolean,  _
                    ByVal Original_Dto1 As Decimal,  _
                    ByVal Original_Dto2 As Decimal,  _
                    ByVal Original_Dto3 As Decimal,  _
                    ByVal Original_Dto4 As Decimal,  _
                    ByVal Original_Dto5 As Decimal,  _
                    ByVal Original_AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal Original_AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal Original_AplicarDtosDelArticuloEn_Tyc As Boolean,  _
                    ByVal Original_Cuenta_PGC_Ventas As String,  _
                    ByVal Original_Cuenta_PGC_Compras As String,  _
                    ByVal Original_Es_Modificado_Etiquetas_PrecioDto_1 As Boolean,  _
                    ByVal Original_Es_Modificado_Etiquetas_PrecioDto_2 As Boolean,  _
                    ByVal Original_Es_Modificado_Etiquetas_PrecioDto_3 As Boolean,  _
                    ByVal Original_Es_Modificado_Etiquetas_PrecioDto_4 As Boolean,  _
                    ByVal Original_Es_Modificado_Etiquetas_PrecioDto_5 As Boolean,  _
                    ByVal Original_Producto_Outlet As Boolean,  _
                    ByVal Original_KeyWords As String,  _
                    ByVal Original_DescAmpliada_Etiquetas As String,  _
                    ByVal Original_Oferta2_Dep_Regalo As Decimal,  _
                    ByVal Original_Descripcion_Ampliada As String,  _
                    ByVal Original_Descripcion_Adicional As String,  _
                    ByVal Original_PerfilComentarios_SyleNex As Decimal,  _
                    ByVal Original_RutaGrafico_SyleNex As String,  _
                    ByVal Original_ForzarComentarioLibre_SyleNex As Boolean,  _
                    ByVal Original_NO_VenderComoInvitacion As Boolean,  _
                    ByVal Original_Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal Original_RegimenIvaForzado As Integer,  _
                    ByVal Original_FechaUltimaModificacion As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CodFamilia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CodSubfamilia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Es_Inventariable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cod_IVA_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Uds_Iniciales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Importe_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Uds_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Importe_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Proveedor_Por_Defecto,Decimal)
            If (Tipo_Envase_Unidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Envase_Unidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Tipo_Envase_Unidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Uds_Por_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Precio_Por_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Emitir_Etiqueta,Boolean)
            If (Descrip_Etiqueta_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Descrip_Etiqueta_1,String)
            End If
            If (Descrip_Etiqueta_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descrip_Etiqueta_2,String)
            End If
            If (Descrip_Etiqueta_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Descrip_Etiqueta_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Proporcion_Ud_Superior,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Precio_Venta_Ud_Superior,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Es_Escandallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Es_Autoescandallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Uds_Escandalladas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Total_Escandallo_A_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Total_Escandallo_A_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Cambiar_PVP_Entrar_AlbaC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Por_Increm_Precio_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Por_Increm_Precio_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Por_Increm_Precio_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Por_Increm_Precio_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Por_Increm_Precio_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Tipo_Redondeo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Multiplo_Redondeo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(No_Dto_Compra_Calculo_Coste,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Cambiar_Precio_Si_Result_Mayor_Actual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Es_Coeficientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Cod_Depto_Venta,Decimal)
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Ruta_Grafico,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Descripcion_Abreviada,String)
            End If
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Descripcion_Display,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Descripcion_Cocina,String)
            End If
            If (Descripcion_Graf_Lin_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Descripcion_Graf_Lin_1,String)
            End If
            If (Descripcion_Graf_Lin_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Descripcion_Graf_Lin_2,String)
            End If
            If (Descripcion_Graf_Lin_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Descripcion_Graf_Lin_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Color_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Color_Letra,Integer)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Codigo_IVA_Venta,Decimal)
            If (Impresora_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Impresora_Aux")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Impresora_Aux,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Es_Vendible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Es_Descripcion_Libre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Es_Confirmacion_Precio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Es_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Es_Comisionable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Es_Articulo_Dos_Por_Uno,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Es_No_Imprimir_Ticket_Si_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Es_No_Avisar_Si_Precio_O_Uds_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Es_Avisar_Modific_Precio_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Por_Comision1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Por_Comision2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Por_Comision3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Por_Comision4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Por_Comision5,Decimal)
            If (Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Descripcion_Proporcion_1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Es_Activar_Proporcion_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Es_Activar_Proporcion_3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Es_Activar_Proporcion_4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Es_Activar_Proporcion_5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Es_Activar_Proporcion_6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Es_Activar_Proporcion_7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Es_Activar_Proporcion_8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Es_Activar_Proporcion_9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Cantidad_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Cantidad_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Cantidad_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Cantidad_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Cantidad_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Cantidad_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Cantidad_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Cantidad_Descontar_Proporcion_9,Decimal)
            If (Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Descripcion_Proporcion_2,String)
            End If
            If (Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Descripcion_Proporcion_3,String)
            End If
            If (Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Descripcion_Proporcion_4,String)
            End If
            If (Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Descripcion_Proporcion_5,String)
            End If
            If (Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Descripcion_Proporcion_6,String)
            End If
            If (Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Descripcion_Proporcion_7,String)
            End If
            If (Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Descripcion_Proporcion_8,String)
            End If
            If (Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Descripcion_Proporcion_9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(PVP1_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(PVP1_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PVP1_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(PVP1_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(PVP1_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(PVP1_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(PVP1_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(PVP1_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(PVP2_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(PVP2_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(PVP2_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(PVP2_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(PVP2_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(PVP2_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(PVP2_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(PVP2_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(PVP3_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(PVP3_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(PVP3_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(PVP3_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(PVP3_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(PVP3_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(PVP3_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(PVP3_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(PVP4_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(PVP4_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(PVP4_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(PVP4_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(PVP4_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(PVP4_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(PVP4_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(PVP4_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(PVP5_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(PVP5_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(PVP5_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(PVP5_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(PVP5_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(PVP5_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(PVP5_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(PVP5_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(PLU_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(PLU_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(PLU_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(PLU_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(PLU_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(PLU_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(PLU_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(PLU_Descontar_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Codigo_Perfil_Comentario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Es_Combinable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Precio_Base_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Precio_Base_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Precio_Base_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Precio_Base_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Precio_Base_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Precio_Aux_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Precio_Aux_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Precio_Aux_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Precio_Aux_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Precio_Aux_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Es_Activar_Siempre_Combinado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Obligatoriedad_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Tipo_Asociacion_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Codigo_Depto_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Codigo_Maxipantalla_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Es_Articulo_Con_Puntos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Puntos_Extra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Puntos_Por_Cada_X_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Puntos_Regalar_Y_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Es_Articulo_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Puntos_Necesarios_Articulo_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Es_Modificado_Etiquetas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Es_PlatoDeMenu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(CodigoAsocMenu,Decimal)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(CodigoAsocFastFood,Decimal)
            If (Descripcion_Combinado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Combinado")
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Descripcion_Combinado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(UltimaFechaUPC,Date)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(ActivarComentAuto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Precio_Modificable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(SDO_Por_Cada_Unidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(SDO_Aplicar_x_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(SDO_Tipo_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(SDO_Plu_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(SDO_Depar_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(SDO_Tipo_Precio_Aplicar,Decimal)
            If (SDO_Desc_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SDO_Desc_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(SDO_Desc_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Tipo_Escandallo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Perfil_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Bloqueo_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Bloqueo_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Codigo_Marca,Decimal)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Codigo_TipoArticulo,Decimal)
            If (Motivo_Bloqueo_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Bloqueo_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Motivo_Bloqueo_Compras,String)
            End If
            If (Motivo_Bloqueo_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Bloqueo_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Motivo_Bloqueo_Ventas,String)
            End If
            If (Observaciones_Factur Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones_Factur")
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Observaciones_Factur,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Es_Articulo_Vendible_Gestion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Es_Articulo_Vendible_TPV,Boolean)
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(PuntoVerde_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(PuntoVerde_IncluirEnElPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(PuntoVerde_Por_Importe_Porcentaje,Decimal)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(PuntoVerde_Porcentaje,Decimal)
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Activar_Coste_Manual_En_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Coste_Manual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Fecha_Inicial_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Fecha_Final_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Tipo_Oferta_Activa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Oferta1_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Oferta1_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Oferta2_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Oferta2_x_Uds_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Oferta2_Plu_Regalo,Decimal)
            If (Oferta2_Descrip_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Oferta2_Descrip_Regalo")
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Oferta2_Descrip_Regalo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Oferta3_Primeras_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Oferta3_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Oferta3_Precio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Oferta3_Siguientes_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Oferta3_Precio_Siguientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Oferta4_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Oferta4_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(ArticuloModificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Tara,Decimal)
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Adulto_Menos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Articulo_Entrada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Tipo_Precio_Consumicion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Numero_Consumiciones_Entrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Articulo_Apto_Menores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Articulo_Con_Num_Serie,Boolean)
            If (Comentario_TipoEntrada1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_TipoEntrada1")
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Comentario_TipoEntrada1,String)
            End If
            If (Comentario_TipoEntrada2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_TipoEntrada2")
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Comentario_TipoEntrada2,String)
            End If
            If (Comentario_TipoEntrada3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_TipoEntrada3")
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Comentario_TipoEntrada3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Pedir_Relaciones_Publicas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Opcion_Impresion_Entradas,Decimal)
            If (Disenyo_Entradas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Entradas")
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Disenyo_Entradas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Opcion_Impresion_Consumiciones,Decimal)
            If (Disenyo_Consumiciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Consumiciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Disenyo_Consumiciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Numero_Prendas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Es_Guardarropa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Num_Impresiones_Guardarropa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Codigo_ConfigGuardarropa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(CodigoAsocBono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(CodigoAsocTratamiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Producto_Servicio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Articulo_ConRebajas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Articulo_TyC,Boolean)
            If (Descrip_Etiqueta_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Descrip_Etiqueta_4,String)
            End If
            If (Descrip_Etiqueta_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Descrip_Etiqueta_5,String)
            End If
            If (Descrip_Etiqueta_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Descrip_Etiqueta_6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Dto_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Dto_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Dto_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Precio_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Precio_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Precio_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Sumar_Restar_AlFinal,Decimal)
            If (Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada")
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Temporada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Aplicar_Precio_PorTyc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Activar_DefinicionTyC_1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Activar_DefinicionTyC_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Activar_DefinicionTyC_3,Boolean)
            If (Nombre_DefinicionTyC_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_DefinicionTyC_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Nombre_DefinicionTyC_1,String)
            End If
            If (Nombre_DefinicionTyC_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_DefinicionTyC_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Nombre_DefinicionTyC_2,String)
            End If
            If (Nombre_DefinicionTyC_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_DefinicionTyC_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Nombre_DefinicionTyC_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Control_Precios_Albaranes,Boolean)
            If (Modelo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Modelo")
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Modelo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Libre1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Libre2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Libre3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Oferta5_Desde_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Oferta5_Hasta_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Oferta5_Precio_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Oferta5_Descuento_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Oferta5_Desde_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Oferta5_Hasta_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Oferta5_Precio_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Oferta5_Descuento_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Oferta5_Desde_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Oferta5_Hasta_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Oferta5_Precio_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Oferta5_Descuento_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Oferta5_Desde_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Oferta5_Hasta_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Oferta5_Precio_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Oferta5_Descuento_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(CodigoAsocSugerencias,Decimal)
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Articulo_Inactivo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Anyadir_Incremento_IVA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Trazabilidad_en_TPV,Boolean)
            Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Coeficiente_PrePedidos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Tipo_Redondeo_PrePedidos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(285).Value = CType(CodigoAsocPack,Decimal)
            Me.Adapter.UpdateCommand.Parameters(286).Value = CType(CodigoAsocPerfilSuplementos,Decimal)
            If (Prefijo_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prefijo_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Prefijo_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Articulo_Web,Boolean)
            Me.Adapter.UpdateCommand.Parameters(289).Value = CType(ArticuloDestacable_Web,Boolean)
            Me.Adapter.UpdateCommand.Parameters(290).Value = CType(PerfilComentarios_Jalsavelnda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(291).Value = CType(PerfilSuplementos_Jalsavelnda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Articulo_Con_Alergias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Dto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Dto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Dto5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(298).Value = CType(AplicarDtosDelArticuloEn_Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(299).Value = CType(AplicarDtosDelArticuloEn_Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(300).Value = CType(AplicarDtosDelArticuloEn_Tyc,Boolean)
            If (Cuenta_PGC_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Cuenta_PGC_Ventas,String)
            End If
            If (Cuenta_PGC_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Cuenta_PGC_Compras,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Es_Modificado_Etiquetas_PrecioDto_1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Es_Modificado_Etiquetas_PrecioDto_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Es_Modificado_Etiquetas_PrecioDto_3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Es_Modificado_Etiquetas_PrecioDto_4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Es_Modificado_Etiquetas_PrecioDto_5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Producto_Outlet,Boolean)
            If (KeyWords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyWords")
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(KeyWords,String)
            End If
            If (DescAmpliada_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Etiquetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(DescAmpliada_Etiquetas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Oferta2_Dep_Regalo,Decimal)
            If (Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada")
            Else
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Descripcion_Ampliada,String)
            End If
            If (Descripcion_Adicional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Adicional")
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Descripcion_Adicional,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(314).Value = CType(PerfilComentarios_SyleNex,Decimal)
            If (RutaGrafico_SyleNex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaGrafico_SyleNex")
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(RutaGrafico_SyleNex,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(316).Value = CType(ForzarComentarioLibre_SyleNex,Boolean)
            Me.Adapter.UpdateCommand.Parameters(317).Value = CType(NO_VenderComoInvitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Oferta2_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(319).Value = CType(RegimenIvaForzado,Integer)
            Me.Adapter.UpdateCommand.Parameters(320).Value = CType(FechaUltimaModificacion,Date)
            Me.Adapter.UpdateCommand.Parameters(321).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(323).Value = CType(Original_CodFamilia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_CodSubfamilia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Original_Es_Inventariable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_Cod_IVA_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(327).Value = CType(Original_Uds_Iniciales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_Importe_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(329).Value = CType(Original_Uds_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_Importe_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(331).Value = CType(Original_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(333).Value = CType(Original_Proveedor_Por_Defecto,Decimal)
            If (Original_Tipo_Envase_Unidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Envase_Unidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_Tipo_Envase_Unidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(335).Value = CType(Original_Uds_Por_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_Precio_Por_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(337).Value = CType(Original_Emitir_Etiqueta,Boolean)
            If (Original_Descrip_Etiqueta_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Etiqueta_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_Descrip_Etiqueta_1,String)
            End If
            If (Original_Descrip_Etiqueta_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Etiqueta_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(Original_Descrip_Etiqueta_2,String)
            End If
            If (Original_Descrip_Etiqueta_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Etiqueta_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_Descrip_Etiqueta_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_Proporcion_Ud_Superior,Decimal)
            Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_Precio_Venta_Ud_Superior,Decimal)
            Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_Es_Escandallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_Es_Autoescandallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(345).Value = CType(Original_Uds_Escandalladas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_Total_Escandallo_A_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(347).Value = CType(Original_Total_Escandallo_A_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_Cambiar_PVP_Entrar_AlbaC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(349).Value = CType(Original_Por_Increm_Precio_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_Por_Increm_Precio_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(351).Value = CType(Original_Por_Increm_Precio_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_Por_Increm_Precio_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(353).Value = CType(Original_Por_Increm_Precio_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_Tipo_Redondeo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(355).Value = CType(Original_Multiplo_Redondeo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_No_Dto_Compra_Calculo_Coste,Boolean)
            Me.Adapter.UpdateCommand.Parameters(357).Value = CType(Original_Cambiar_Precio_Si_Result_Mayor_Actual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_Es_Coeficientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(359).Value = CType(Original_Cod_Depto_Venta,Decimal)
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(Original_Descripcion_Abreviada,String)
            End If
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(Original_Descripcion_Display,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_Descripcion_Cocina,String)
            End If
            If (Original_Descripcion_Graf_Lin_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(Original_Descripcion_Graf_Lin_1,String)
            End If
            If (Original_Descripcion_Graf_Lin_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_Descripcion_Graf_Lin_2,String)
            End If
            If (Original_Descripcion_Graf_Lin_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(Original_Descripcion_Graf_Lin_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_Color_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(369).Value = CType(Original_Color_Letra,Integer)
            Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_Codigo_IVA_Venta,Decimal)
            If (Original_Impresora_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Impresora_Aux")
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(Original_Impresora_Aux,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_Es_Vendible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(373).Value = CType(Original_Es_Descripcion_Libre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_Es_Confirmacion_Precio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(375).Value = CType(Original_Es_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_Es_Comisionable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(377).Value = CType(Original_Es_Articulo_Dos_Por_Uno,Boolean)
            Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_Es_No_Imprimir_Ticket_Si_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(379).Value = CType(Original_Es_No_Avisar_Si_Precio_O_Uds_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_Es_Avisar_Modific_Precio_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(381).Value = CType(Original_PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(383).Value = CType(Original_PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(385).Value = CType(Original_PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_Por_Comision1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(387).Value = CType(Original_Por_Comision2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_Por_Comision3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(389).Value = CType(Original_Por_Comision4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_Por_Comision5,Decimal)
            If (Original_Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(Original_Descripcion_Proporcion_1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_Es_Activar_Proporcion_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(393).Value = CType(Original_Es_Activar_Proporcion_3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_Es_Activar_Proporcion_4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(395).Value = CType(Original_Es_Activar_Proporcion_5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_Es_Activar_Proporcion_6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(397).Value = CType(Original_Es_Activar_Proporcion_7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_Es_Activar_Proporcion_8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(399).Value = CType(Original_Es_Activar_Proporcion_9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_Cantidad_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(401).Value = CType(Original_Cantidad_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_Cantidad_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(403).Value = CType(Original_Cantidad_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(404).Value = CType(Original_Cantidad_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(405).Value = CType(Original_Cantidad_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(406).Value = CType(Original_Cantidad_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(407).Value = CType(Original_Cantidad_Descontar_Proporcion_9,Decimal)
            If (Original_Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(Original_Descripcion_Proporcion_2,String)
            End If
            If (Original_Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(Original_Descripcion_Proporcion_3,String)
            End If
            If (Original_Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(Original_Descripcion_Proporcion_4,String)
            End If
            If (Original_Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(Original_Descripcion_Proporcion_5,String)
            End If
            If (Original_Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(Original_Descripcion_Proporcion_6,String)
            End If
            If (Original_Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(Original_Descripcion_Proporcion_7,String)
            End If
            If (Original_Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(Original_Descripcion_Proporcion_8,String)
            End If
            If (Original_Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(Original_Descripcion_Proporcion_9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(416).Value = CType(Original_PVP1_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(417).Value = CType(Original_PVP1_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(418).Value = CType(Original_PVP1_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(419).Value = CType(Original_PVP1_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(420).Value = CType(Original_PVP1_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(421).Value = CType(Original_PVP1_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(422).Value = CType(Original_PVP1_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(423).Value = CType(Original_PVP1_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(424).Value = CType(Original_PVP2_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(425).Value = CType(Original_PVP2_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(426).Value = CType(Original_PVP2_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(427).Value = CType(Original_PVP2_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(428).Value = CType(Original_PVP2_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(429).Value = CType(Original_PVP2_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(430).Value = CType(Original_PVP2_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(431).Value = CType(Original_PVP2_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(432).Value = CType(Original_PVP3_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(433).Value = CType(Original_PVP3_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(434).Value = CType(Original_PVP3_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(435).Value = CType(Original_PVP3_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(436).Value = CType(Original_PVP3_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(437).Value = CType(Original_PVP3_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(438).Value = CType(Original_PVP3_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(439).Value = CType(Original_PVP3_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(440).Value = CType(Original_PVP4_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(441).Value = CType(Original_PVP4_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(442).Value = CType(Original_PVP4_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(443).Value = CType(Original_PVP4_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(444).Value = CType(Original_PVP4_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(445).Value = CType(Original_PVP4_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(446).Value = CType(Original_PVP4_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(447).Value = CType(Original_PVP4_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(448).Value = CType(Original_PVP5_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(449).Value = CType(Original_PVP5_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(450).Value = CType(Original_PVP5_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(451).Value = CType(Original_PVP5_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(452).Value = CType(Original_PVP5_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(453).Value = CType(Original_PVP5_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(454).Value = CType(Original_PVP5_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(455).Value = CType(Original_PVP5_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(456).Value = CType(Original_PLU_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(457).Value = CType(Original_PLU_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(458).Value = CType(Original_PLU_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(459).Value = CType(Original_PLU_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(460).Value = CType(Original_PLU_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(461).Value = CType(Original_PLU_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(462).Value = CType(Original_PLU_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(463).Value = CType(Original_PLU_Descontar_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(464).Value = CType(Original_Codigo_Perfil_Comentario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(465).Value = CType(Original_Es_Combinable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(466).Value = CType(Original_Precio_Base_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(467).Value = CType(Original_Precio_Base_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(468).Value = CType(Original_Precio_Base_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(469).Value = CType(Original_Precio_Base_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(470).Value = CType(Original_Precio_Base_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(471).Value = CType(Original_Precio_Aux_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(472).Value = CType(Original_Precio_Aux_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(473).Value = CType(Original_Precio_Aux_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(474).Value = CType(Original_Precio_Aux_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(475).Value = CType(Original_Precio_Aux_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(476).Value = CType(Original_Es_Activar_Siempre_Combinado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(477).Value = CType(Original_Obligatoriedad_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(478).Value = CType(Original_Tipo_Asociacion_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(479).Value = CType(Original_Codigo_Depto_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(480).Value = CType(Original_Codigo_Maxipantalla_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(481).Value = CType(Original_Es_Articulo_Con_Puntos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(482).Value = CType(Original_Puntos_Extra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(483).Value = CType(Original_Puntos_Por_Cada_X_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(484).Value = CType(Original_Puntos_Regalar_Y_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(485).Value = CType(Original_Es_Articulo_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(486).Value = CType(Original_Puntos_Necesarios_Articulo_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(487).Value = CType(Original_Es_Modificado_Etiquetas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(488).Value = CType(Original_Es_PlatoDeMenu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(489).Value = CType(Original_CodigoAsocMenu,Decimal)
            Me.Adapter.UpdateCommand.Parameters(490).Value = CType(Original_CodigoAsocFastFood,Decimal)
            If (Original_Descripcion_Combinado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Combinado")
            Else
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(Original_Descripcion_Combinado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(492).Value = CType(Original_UltimaFechaUPC,Date)
            Me.Adapter.UpdateCommand.Parameters(493).Value = CType(Original_ActivarComentAuto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(494).Value = CType(Original_Precio_Modificable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(495).Value = CType(Original_SDO_Por_Cada_Unidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(496).Value = CType(Original_SDO_Aplicar_x_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(497).Value = CType(Original_SDO_Tipo_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(498).Value = CType(Original_SDO_Plu_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(499).Value = CType(Original_SDO_Depar_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(500).Value = CType(Original_SDO_Tipo_Precio_Aplicar,Decimal)
            If (Original_SDO_Desc_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SDO_Desc_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(Original_SDO_Desc_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(502).Value = CType(Original_Tipo_Escandallo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(503).Value = CType(Original_Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(504).Value = CType(Original_Perfil_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(505).Value = CType(Original_Bloqueo_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(506).Value = CType(Original_Bloqueo_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(507).Value = CType(Original_Codigo_Marca,Decimal)
            Me.Adapter.UpdateCommand.Parameters(508).Value = CType(Original_Codigo_TipoArticulo,Decimal)
            If (Original_Motivo_Bloqueo_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Bloqueo_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(Original_Motivo_Bloqueo_Compras,String)
            End If
            If (Original_Motivo_Bloqueo_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Bloqueo_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(510).Value = CType(Original_Motivo_Bloqueo_Ventas,String)
            End If
            If (Original_Observaciones_Factur Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones_Factur")
            Else
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(Original_Observaciones_Factur,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(512).Value = CType(Original_Es_Articulo_Vendible_Gestion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(513).Value = CType(Original_Es_Articulo_Vendible_TPV,Boolean)
            Me.Adapter.UpdateCommand.Parameters(514).Value = CType(Original_PuntoVerde_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(515).Value = CType(Original_PuntoVerde_IncluirEnElPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(516).Value = CType(Original_PuntoVerde_Por_Importe_Porcentaje,Decimal)
            Me.Adapter.UpdateCommand.Parameters(517).Value = CType(Original_PuntoVerde_Porcentaje,Decimal)
            Me.Adapter.UpdateCommand.Parameters(518).Value = CType(Original_Activar_Coste_Manual_En_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(519).Value = CType(Original_Coste_Manual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(520).Value = CType(Original_Fecha_Inicial_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(521).Value = CType(Original_Fecha_Final_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(522).Value = CType(Original_Tipo_Oferta_Activa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(523).Value = CType(Original_Oferta1_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(524).Value = CType(Original_Oferta1_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(525).Value = CType(Original_Oferta2_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(526).Value = CType(Original_Oferta2_x_Uds_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(527).Value = CType(Original_Oferta2_Plu_Regalo,Decimal)
            If (Original_Oferta2_Descrip_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Oferta2_Descrip_Regalo")
            Else
                Me.Adapter.UpdateCommand.Parameters(528).Value = CType(Original_Oferta2_Descrip_Regalo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(529).Value = CType(Original_Oferta3_Primeras_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(530).Value = CType(Original_Oferta3_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(531).Value = CType(Original_Oferta3_Precio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(532).Value = CType(Original_Oferta3_Siguientes_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(533).Value = CType(Original_Oferta3_Precio_Siguientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(534).Value = CType(Original_Oferta4_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(535).Value = CType(Original_Oferta4_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(536).Value = CType(Original_ArticuloModificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(537).Value = CType(Original_Tara,Decimal)
            Me.Adapter.UpdateCommand.Parameters(538).Value = CType(Original_Adulto_Menos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(539).Value = CType(Original_Articulo_Entrada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(540).Value = CType(Original_Tipo_Precio_Consumicion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(541).Value = CType(Original_Numero_Consumiciones_Entrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(542).Value = CType(Original_Articulo_Apto_Menores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(543).Value = CType(Original_Articulo_Con_Num_Serie,Boolean)
            If (Original_Comentario_TipoEntrada1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_TipoEntrada1")
            Else
                Me.Adapter.UpdateCommand.Parameters(544).Value = CType(Original_Comentario_TipoEntrada1,String)
            End If
            If (Original_Comentario_TipoEntrada2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_TipoEntrada2")
            Else
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(Original_Comentario_TipoEntrada2,String)
            End If
            If (Original_Comentario_TipoEntrada3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_TipoEntrada3")
            Else
                Me.Adapter.UpdateCommand.Parameters(546).Value = CType(Original_Comentario_TipoEntrada3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(547).Value = CType(Original_Pedir_Relaciones_Publicas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(548).Value = CType(Original_Opcion_Impresion_Entradas,Decimal)
            If (Original_Disenyo_Entradas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Entradas")
            Else
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(Original_Disenyo_Entradas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(550).Value = CType(Original_Opcion_Impresion_Consumiciones,Decimal)
            If (Original_Disenyo_Consumiciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Consumiciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(Original_Disenyo_Consumiciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(552).Value = CType(Original_Numero_Prendas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(553).Value = CType(Original_Es_Guardarropa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(554).Value = CType(Original_Num_Impresiones_Guardarropa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(555).Value = CType(Original_Codigo_ConfigGuardarropa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(556).Value = CType(Original_CodigoAsocBono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(557).Value = CType(Original_CodigoAsocTratamiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(558).Value = CType(Original_Producto_Servicio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(559).Value = CType(Original_Articulo_ConRebajas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(560).Value = CType(Original_Articulo_TyC,Boolean)
            If (Original_Descrip_Etiqueta_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Etiqueta_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(561).Value = CType(Original_Descrip_Etiqueta_4,String)
            End If
            If (Original_Descrip_Etiqueta_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Etiqueta_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(562).Value = CType(Original_Descrip_Etiqueta_5,String)
            End If
            If (Original_Descrip_Etiqueta_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Etiqueta_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(563).Value = CType(Original_Descrip_Etiqueta_6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(564).Value = CType(Original_Dto_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(565).Value = CType(Original_Dto_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(566).Value = CType(Original_Dto_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(567).Value = CType(Original_Precio_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(568).Value = CType(Original_Precio_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(569).Value = CType(Original_Precio_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(570).Value = CType(Original_Sumar_Restar_AlFinal,Decimal)
            If (Original_Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada")
            Else
                Me.Adapter.UpdateCommand.Parameters(571).Value = CType(Original_Temporada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(572).Value = CType(Original_Aplicar_Precio_PorTyc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(573).Value = CType(Original_Activar_DefinicionTyC_1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(574).Value = CType(Original_Activar_DefinicionTyC_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(575).Value = CType(Original_Activar_DefinicionTyC_3,Boolean)
            If (Original_Nombre_DefinicionTyC_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_DefinicionTyC_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(576).Value = CType(Original_Nombre_DefinicionTyC_1,String)
            End If
            If (Original_Nombre_DefinicionTyC_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_DefinicionTyC_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(577).Value = CType(Original_Nombre_DefinicionTyC_2,String)
            End If
            If (Original_Nombre_DefinicionTyC_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_DefinicionTyC_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(578).Value = CType(Original_Nombre_DefinicionTyC_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(579).Value = CType(Original_Control_Precios_Albaranes,Boolean)
            If (Original_Modelo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Modelo")
            Else
                Me.Adapter.UpdateCommand.Parameters(580).Value = CType(Original_Modelo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(581).Value = CType(Original_Libre1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(582).Value = CType(Original_Libre2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(583).Value = CType(Original_Libre3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(584).Value = CType(Original_Oferta5_Desde_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(585).Value = CType(Original_Oferta5_Hasta_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(586).Value = CType(Original_Oferta5_Precio_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(587).Value = CType(Original_Oferta5_Descuento_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(588).Value = CType(Original_Oferta5_Desde_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(589).Value = CType(Original_Oferta5_Hasta_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(590).Value = CType(Original_Oferta5_Precio_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(591).Value = CType(Original_Oferta5_Descuento_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(592).Value = CType(Original_Oferta5_Desde_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(593).Value = CType(Original_Oferta5_Hasta_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(594).Value = CType(Original_Oferta5_Precio_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(595).Value = CType(Original_Oferta5_Descuento_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(596).Value = CType(Original_Oferta5_Desde_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(597).Value = CType(Original_Oferta5_Hasta_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(598).Value = CType(Original_Oferta5_Precio_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(599).Value = CType(Original_Oferta5_Descuento_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(600).Value = CType(Original_CodigoAsocSugerencias,Decimal)
            Me.Adapter.UpdateCommand.Parameters(601).Value = CType(Original_Articulo_Inactivo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(602).Value = CType(Original_Anyadir_Incremento_IVA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(603).Value = CType(Original_Trazabilidad_en_TPV,Boolean)
            Me.Adapter.UpdateCommand.Parameters(604).Value = CType(Original_Coeficiente_PrePedidos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(605).Value = CType(Original_Tipo_Redondeo_PrePedidos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(606).Value = CType(Original_CodigoAsocPack,Decimal)
            Me.Adapter.UpdateCommand.Parameters(607).Value = CType(Original_CodigoAsocPerfilSuplementos,Decimal)
            If (Original_Prefijo_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Prefijo_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(608).Value = CType(Original_Prefijo_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(609).Value = CType(Original_Articulo_Web,Boolean)
            Me.Adapter.UpdateCommand.Parameters(610).Value = CType(Original_ArticuloDestacable_Web,Boolean)
            Me.Adapter.UpdateCommand.Parameters(611).Value = CType(Original_PerfilComentarios_Jalsavelnda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(612).Value = CType(Original_PerfilSuplementos_Jalsavelnda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(613).Value = CType(Original_Articulo_Con_Alergias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(614).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(615).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(616).Value = CType(Original_Dto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(617).Value = CType(Original_Dto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(618).Value = CType(Original_Dto5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(619).Value = CType(Original_AplicarDtosDelArticuloEn_Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(620).Value = CType(Original_AplicarDtosDelArticuloEn_Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(621).Value = CType(Original_AplicarDtosDelArticuloEn_Tyc,Boolean)
            If (Original_Cuenta_PGC_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(622).Value = CType(Original_Cuenta_PGC_Ventas,String)
            End If
            If (Original_Cuenta_PGC_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(623).Value = CType(Original_Cuenta_PGC_Compras,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(624).Value = CType(Original_Es_Modificado_Etiquetas_PrecioDto_1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(625).Value = CType(Original_Es_Modificado_Etiquetas_PrecioDto_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(626).Value = CType(Original_Es_Modificado_Etiquetas_PrecioDto_3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(627).Value = CType(Original_Es_Modificado_Etiquetas_PrecioDto_4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(628).Value = CType(Original_Es_Modificado_Etiquetas_PrecioDto_5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(629).Value = CType(Original_Producto_Outlet,Boolean)
            If (Original_KeyWords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyWords")
            Else
                Me.Adapter.UpdateCommand.Parameters(630).Value = CType(Original_KeyWords,String)
            End If
            If (Original_DescAmpliada_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Etiquetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(631).Value = CType(Original_DescAmpliada_Etiquetas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(632).Value = CType(Original_Oferta2_Dep_Regalo,Decimal)
            If (Original_Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada")
            Else
                Me.Adapter.UpdateCommand.Parameters(633).Value = CType(Original_Descripcion_Ampliada,String)
            End If
            If (Original_Descripcion_Adicional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Adicional")
            Else
                Me.Adapter.UpdateCommand.Parameters(634).Value = CType(Original_Descripcion_Adicional,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(635).Value = CType(Original_PerfilComentarios_SyleNex,Decimal)
            If (Original_RutaGrafico_SyleNex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaGrafico_SyleNex")
            Else
                Me.Adapter.UpdateCommand.Parameters(636).Value = CType(Original_RutaGrafico_SyleNex,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(637).Value = CType(Original_ForzarComentarioLibre_SyleNex,Boolean)
            Me.Adapter.UpdateCommand.Parameters(638).Value = CType(Original_NO_VenderComoInvitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(639).Value = CType(Original_Oferta2_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(640).Value = CType(Original_RegimenIvaForzado,Integer)
            Me.Adapter.UpdateCommand.Parameters(641).Value = CType(Original_FechaUltimaModificacion,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
