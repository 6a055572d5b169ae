Option Strict Off
Option Explicit On

Namespace DsPerfilesArticulosTableAdapters
    
    Partial Public Class Articulos_PerfilTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Perfil As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Posicion_Pantalla As Decimal,  _
                    ByVal Descripcion As String,  _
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
                    ByVal Cod_Iva_Venta As Decimal,  _
                    ByVal Impresoras_Aux As String,  _
                    ByVal Vendible As Boolean,  _
                    ByVal Descripcion_Libre As Boolean,  _
                    ByVal Confimacion_Precio As Boolean,  _
                    ByVal Es_Peso As Boolean,  _
                    ByVal Comisionable As Boolean,  _
                    ByVal Articulo_Dos_Por_Uno As Boolean,  _
                    ByVal No_Imprimir_Ticket_Si_Valor_Cero As Boolean,  _
                    ByVal No_Avisar_Si_Precio_O_Unid_Cero As Boolean,  _
                    ByVal Avisar_Modif_Precio_Peso As Boolean,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
                    ByVal Comision1 As Decimal,  _
                    ByVal Comision2 As Decimal,  _
                    ByVal Comision3 As Decimal,  _
                    ByVal Comision4 As Decimal,  _
                    ByVal Comision5 As Decimal,  _
                    ByVal Descripcion_Proporcion_1 As String,  _
                    ByVal Activar_Proporcion_2 As Boolean,  _
                    ByVal Activar_Proporcion_3 As Boolean,  _
                    ByVal Activar_Proporcion_4 As Boolean,  _
                    ByVal Activar_Proporcion_5 As Boolean,  _
                    ByVal Activar_Proporcion_6 As Boolean,  _
                    ByVal Activar_Proporcion_7 As Boolean,  _
                    ByVal Activar_Proporcion_8 As Boolean,  _
                    ByVal Activar_Proporcion_9 As Boolean,  _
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
                    ByVal Cod_Perfil_Comentario As Decimal,  _
                    ByVal Activar_Coment_Auto As Boolean,  _
                    ByVal Combinable As Boolean,  _
                    ByVal Descripcion_Combinado As String,  _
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
                    ByVal Activar_Siempre_Combinado As Boolean,  _
                    ByVal Obligatoriedad_Combinado As Decimal,  _
                    ByVal Tipo_Asociacion_Combinado As Decimal,  _
                    ByVal Depto_Asoc_Combinado As Decimal,  _
                    ByVal Maxipantalla_Asoc_Combinado As Decimal,  _
                    ByVal Articulo_Con_Puntos As Boolean,  _
                    ByVal Puntos_Extras As Decimal,  _
                    ByVal Puntos_Por_Cada_X_Importe As Decimal,  _
                    ByVal Puntos_Regalar_Y_Puntos As Decimal,  _
                    ByVal Articulo_Regalo As Boolean,  _
                    ByVal Puntos_Necesarios_Art_Regalo As Decimal,  _
                    ByVal Precio_Modificable As Boolean,  _
                    ByVal SDO_Aplicar_x_Unidades As Decimal,  _
                    ByVal SDO_Depar_Aplicar As Decimal,  _
                    ByVal SDO_Desc_Texto_Oferta As String,  _
                    ByVal SDO_Plu_Aplicar As Decimal,  _
                    ByVal SDO_Por_Cada_Unidad As Decimal,  _
                    ByVal SDO_Tipo_Aplicar As Decimal,  _
                    ByVal SDO_Tipo_Precio_Aplicar As Decimal,  _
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
                    ByVal Aplicar_Precio_PorTyc As Boolean,  _
                    ByVal Articulo_ConRebajas As Boolean,  _
                    ByVal Articulo_Visible_EnTpv As Boolean,  _
                    ByVal Dto_Rebajas_1 As Decimal,  _
                    ByVal Dto_Rebajas_2 As Decimal,  _
                    ByVal Dto_Rebajas_3 As Decimal,  _
                    ByVal Precio_Rebajas_1 As Decimal,  _
                    ByVal Precio_Rebajas_2 As Decimal,  _
                    ByVal Precio_Rebajas_3 As Decimal,  _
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
                    ByVal Prefijo_Texto_Oferta As String,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal Oferta2_Dep_Regalo As Decimal,  _
                    ByVal NO_VenderComoInvitacion As Boolean,  _
                    ByVal Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal RegimenIvaForzado As Integer,  _
                    ByVal Original_Perfil As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Posicion_Pantalla As Decimal,  _
                    ByVal Original_Descripcion As String,  _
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
                    ByVal Original_Cod_Iva_Venta As Decimal,  _
                    ByVal Original_Impresoras_Aux As String,  _
                    ByVal Original_Vendible As Boolean,  _
                    ByVal Original_Descripcion_Libre As Boolean,  _
                    ByVal Original_Confimacion_Precio As Boolean,  _
                    ByVal Original_Es_Peso As Boolean,  _
                    ByVal Original_Comisionable As Boolean,  _
                    ByVal Original_Articulo_Dos_Por_Uno As Boolean,  _
                    ByVal Original_No_Imprimir_Ticket_Si_Valor_Cero As Boolean,  _
                    ByVal Original_No_Avisar_Si_Precio_O_Unid_Cero As Boolean,  _
                    ByVal Original_Avisar_Modif_Precio_Peso As Boolean,  _
                    ByVal Original_PVP1 As Decimal,  _
                    ByVal Original_PVP2 As Decimal,  _
                    ByVal Original_PVP3 As Decimal,  _
                    ByVal Original_PVP4 As Decimal,  _
                    ByVal Original_PVP5 As Decimal,  _
                    ByVal Original_Comision1 As Decimal,  _
                    ByVal Original_Comision2 As Decimal,  _
                    ByVal Original_Comision3 As Decimal,  _
                    ByVal Original_Comision4 As Decimal,  _
                    ByVal Original_Comision5 As Decimal,  _
                    ByVal Original_Descripcion_Proporcion_1 As String,  _
                    ByVal Original_Activar_Proporcion_2 As Boolean,  _
                    ByVal Original_Activar_Proporcion_3 As Boolean,  _
                    ByVal Original_Activar_Proporcion_4 As Boolean,  _
                    ByVal Original_Activar_Proporcion_5 As Boolean,  _
                    ByVal Original_Activar_Proporcion_6 As Boolean,  _
                    ByVal Original_Activar_Proporcion_7 As Boolean,  _
                    ByVal Original_Activar_Proporcion_8 As Boolean,  _
                    ByVal Original_Activar_Proporcion_9 As Boolean,  _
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
                    ByVal Original_Cod_Perfil_Comentario As Decimal,  _
                    ByVal Original_Activar_Coment_Auto As Boolean,  _
                    ByVal Original_Combinable As Boolean,  _
                    ByVal Original_Descripcion_Combinado As String,  _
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
                    ByVal Original_Activar_Siempre_Combinado As Boolean,  _
                    ByVal Original_Obligatoriedad_Combinado As Decimal,  _
                    ByVal Original_Tipo_Asociacion_Combinado As Decimal,  _
                    ByVal Original_Depto_Asoc_Combinado As Decimal,  _
                    ByVal Original_Maxipantalla_Asoc_Combinado As Decimal,  _
                    ByVal Original_Articulo_Con_Puntos As Boolean,  _
                    ByVal Original_Puntos_Extras As Decimal,  _
                    ByVal Original_Puntos_Por_Cada_X_Importe As Decimal,  _
                    ByVal Original_Puntos_Regalar_Y_Puntos As Decimal,  _
                    ByVal Original_Articulo_Regalo As Boolean,  _
                    ByVal Original_Puntos_Necesarios_Art_Regalo As Decimal,  _
                    ByVal Original_Precio_Modificable As Boolean,  _
                    ByVal Original_SDO_Aplicar_x_Unidades As Decimal,  _
                    ByVal Original_SDO_Depar_Aplicar As Decimal,  _
                    ByVal Original_SDO_Desc_Texto_Oferta As String,  _
                    ByVal Original_SDO_Plu_Aplicar As Decimal,  _
                    ByVal Original_SDO_Por_Cada_Unidad As Decimal,  _
                    ByVal Original_SDO_Tipo_Aplicar As Decimal,  _
                    ByVal Original_SDO_Tipo_Precio_Aplicar As Decimal,  _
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
                    ByVal Original_Aplicar_Precio_PorTyc As Boolean,  _
                    ByVal Original_Articulo_ConRebajas As Boolean,  _
                    ByVal Original_Articulo_Visible_EnTpv As Boolean,  _
                    ByVal Original_Dto_Rebajas_1 As Decimal,  _
                    ByVal Original_Dto_Rebajas_2 As Decimal,  _
                    ByVal Original_Dto_Rebajas_3 As Decimal,  _
                    ByVal Original_Precio_Rebajas_1 As Decimal,  _
                    ByVal Original_Precio_Rebajas_2 As Decimal,  _
                    ByVal Original_Precio_Rebajas_3 As Decimal,  _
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
                    ByVal Original_Prefijo_Texto_Oferta As String,  _
                    ByVal Original_Dto1 As Decimal,  _
                    ByVal Original_Dto2 As Decimal,  _
                    ByVal Original_Dto3 As Decimal,  _
                    ByVal Original_Dto4 As Decimal,  _
                    ByVal Original_Dto5 As Decimal,  _
                    ByVal Original_AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal Original_AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal Original_Oferta2_Dep_Regalo As Decimal,  _
                    ByVal Original_NO_VenderComoInvitacion As Boolean,  _
                    ByVal Original_Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal Original_Producto_Servicio As Decimal,  _
                    ByVal Original_RegimenIvaForzado As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Posicion_Pantalla,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cod_Depto_Venta,Decimal)
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Ruta_Grafico,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion_Abreviada,String)
            End If
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Descripcion_Display,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Descripcion_Cocina,String)
            End If
            If (Descripcion_Graf_Lin_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Descripcion_Graf_Lin_1,String)
            End If
            If (Descripcion_Graf_Lin_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion_Graf_Lin_2,String)
            End If
            If (Descripcion_Graf_Lin_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Descripcion_Graf_Lin_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Color_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Color_Letra,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Cod_Iva_Venta,Decimal)
            If (Impresoras_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Impresoras_Aux")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Impresoras_Aux,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Vendible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Descripcion_Libre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Confimacion_Precio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Es_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Comisionable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Articulo_Dos_Por_Uno,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(No_Imprimir_Ticket_Si_Valor_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(No_Avisar_Si_Precio_O_Unid_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Avisar_Modif_Precio_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Comision1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Comision2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Comision3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Comision4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Comision5,Decimal)
            If (Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Descripcion_Proporcion_1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Activar_Proporcion_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Activar_Proporcion_3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Activar_Proporcion_4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Activar_Proporcion_5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Activar_Proporcion_6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Activar_Proporcion_7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Activar_Proporcion_8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Activar_Proporcion_9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Cantidad_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Cantidad_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Cantidad_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Cantidad_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Cantidad_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Cantidad_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Cantidad_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Cantidad_Descontar_Proporcion_9,Decimal)
            If (Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Descripcion_Proporcion_2,String)
            End If
            If (Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Descripcion_Proporcion_3,String)
            End If
            If (Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Descripcion_Proporcion_4,String)
            End If
            If (Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Descripcion_Proporcion_5,String)
            End If
            If (Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Descripcion_Proporcion_6,String)
            End If
            If (Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Descripcion_Proporcion_7,String)
            End If
            If (Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Descripcion_Proporcion_8,String)
            End If
            If (Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Descripcion_Proporcion_9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(PVP1_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(PVP1_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PVP1_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(PVP1_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(PVP1_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(PVP1_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(PVP1_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(PVP1_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PVP2_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(PVP2_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PVP2_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PVP2_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(PVP2_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(PVP2_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(PVP2_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(PVP2_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(PVP3_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(PVP3_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(PVP3_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PVP3_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(PVP3_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(PVP3_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(PVP3_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(PVP3_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(PVP4_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(PVP4_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(PVP4_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(PVP4_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(PVP4_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(PVP4_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(PVP4_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(PVP4_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(PVP5_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(PVP5_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(PVP5_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PVP5_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(PVP5_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(PVP5_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(PVP5_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(PVP5_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(PLU_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(PLU_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(PLU_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(PLU_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(PLU_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(PLU_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(PLU_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(PLU_Descontar_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Cod_Perfil_Comentario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Activar_Coment_Auto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Combinable,Boolean)
            If (Descripcion_Combinado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Combinado")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Descripcion_Combinado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Precio_Base_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Precio_Base_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Precio_Base_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Precio_Base_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Precio_Base_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Precio_Aux_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Precio_Aux_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Precio_Aux_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Precio_Aux_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Precio_Aux_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Activar_Siempre_Combinado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Obligatoriedad_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Tipo_Asociacion_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Depto_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Maxipantalla_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Articulo_Con_Puntos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Puntos_Extras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Puntos_Por_Cada_X_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Puntos_Regalar_Y_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Articulo_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Puntos_Necesarios_Art_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Precio_Modificable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(SDO_Aplicar_x_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(SDO_Depar_Aplicar,Decimal)
            If (SDO_Desc_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SDO_Desc_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(SDO_Desc_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(SDO_Plu_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(SDO_Por_Cada_Unidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(SDO_Tipo_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(SDO_Tipo_Precio_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Activar_Coste_Manual_En_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Coste_Manual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Fecha_Inicial_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Fecha_Final_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Tipo_Oferta_Activa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Oferta1_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Oferta1_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Oferta2_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Oferta2_x_Uds_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Oferta2_Plu_Regalo,Decimal)
            If (Oferta2_Descrip_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Oferta2_Descrip_Regalo")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Oferta2_Descrip_Regalo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Oferta3_Primeras_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Oferta3_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Oferta3_Precio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Oferta3_Siguientes_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Oferta3_Precio_Siguientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Oferta4_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Oferta4_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(ArticuloModificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Tara,Decimal)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Aplicar_Precio_PorTyc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Articulo_ConRebajas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Articulo_Visible_EnTpv,Boolean)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Dto_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Dto_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Dto_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Precio_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Precio_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Precio_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Oferta5_Desde_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Oferta5_Hasta_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Oferta5_Precio_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Oferta5_Descuento_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Oferta5_Desde_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Oferta5_Hasta_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Oferta5_Precio_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Oferta5_Descuento_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Oferta5_Desde_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Oferta5_Hasta_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Oferta5_Precio_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Oferta5_Descuento_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Oferta5_Desde_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Oferta5_Hasta_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Oferta5_Precio_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Oferta5_Descuento_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(CodigoAsocSugerencias,Decimal)
            If (Prefijo_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prefijo_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Prefijo_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Dto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Dto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Dto5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(AplicarDtosDelArticuloEn_Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(AplicarDtosDelArticuloEn_Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Oferta2_Dep_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(NO_VenderComoInvitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Oferta2_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Producto_Servicio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(RegimenIvaForzado,Integer)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Posicion_Pantalla,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Cod_Depto_Venta,Decimal)
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Descripcion_Abreviada,String)
            End If
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Descripcion_Display,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Descripcion_Cocina,String)
            End If
            If (Original_Descripcion_Graf_Lin_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Descripcion_Graf_Lin_1,String)
            End If
            If (Original_Descripcion_Graf_Lin_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Descripcion_Graf_Lin_2,String)
            End If
            If (Original_Descripcion_Graf_Lin_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Descripcion_Graf_Lin_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Color_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Color_Letra,Integer)
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Cod_Iva_Venta,Decimal)
            If (Original_Impresoras_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Impresoras_Aux")
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Impresoras_Aux,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Vendible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Descripcion_Libre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Confimacion_Precio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Es_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Comisionable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Articulo_Dos_Por_Uno,Boolean)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_No_Imprimir_Ticket_Si_Valor_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_No_Avisar_Si_Precio_O_Unid_Cero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Avisar_Modif_Precio_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Comision1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_Comision2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Comision3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_Comision4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_Comision5,Decimal)
            If (Original_Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Descripcion_Proporcion_1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Activar_Proporcion_2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Activar_Proporcion_3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_Activar_Proporcion_4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_Activar_Proporcion_5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Activar_Proporcion_6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Activar_Proporcion_7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_Activar_Proporcion_8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Activar_Proporcion_9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_Cantidad_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_Cantidad_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_Cantidad_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_Cantidad_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_Cantidad_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_Cantidad_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_Cantidad_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_Cantidad_Descontar_Proporcion_9,Decimal)
            If (Original_Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_Descripcion_Proporcion_2,String)
            End If
            If (Original_Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_Descripcion_Proporcion_3,String)
            End If
            If (Original_Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_Descripcion_Proporcion_4,String)
            End If
            If (Original_Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_Descripcion_Proporcion_5,String)
            End If
            If (Original_Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_Descripcion_Proporcion_6,String)
            End If
            If (Original_Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_Descripcion_Proporcion_7,String)
            End If
            If (Original_Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_Descripcion_Proporcion_8,String)
            End If
            If (Original_Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_Descripcion_Proporcion_9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_PVP1_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_PVP1_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_PVP1_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_PVP1_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_PVP1_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_PVP1_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_PVP1_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_PVP1_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_PVP2_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_PVP2_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_PVP2_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_PVP2_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_PVP2_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_PVP2_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_PVP2_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_PVP2_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_PVP3_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_PVP3_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_PVP3_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_PVP3_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_PVP3_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_PVP3_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_PVP3_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_PVP3_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_PVP4_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_PVP4_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_PVP4_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_PVP4_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_PVP4_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_PVP4_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_PVP4_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_PVP4_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_PVP5_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_PVP5_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_PVP5_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_PVP5_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_PVP5_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_PVP5_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_PVP5_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_PVP5_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_PLU_Descontar_Proporcion_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Original_PLU_Descontar_Proporcion_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_PLU_Descontar_Proporcion_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_PLU_Descontar_Proporcion_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_PLU_Descontar_Proporcion_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_PLU_Descontar_Proporcion_7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_PLU_Descontar_Proporcion_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Original_PLU_Descontar_Proporcion_9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_Cod_Perfil_Comentario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Original_Activar_Coment_Auto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_Combinable,Boolean)
            If (Original_Descripcion_Combinado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Combinado")
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(Original_Descripcion_Combinado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_Precio_Base_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(317).Value = CType(Original_Precio_Base_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_Precio_Base_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(319).Value = CType(Original_Precio_Base_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_Precio_Base_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(321).Value = CType(Original_Precio_Aux_Combinado_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_Precio_Aux_Combinado_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(323).Value = CType(Original_Precio_Aux_Combinado_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_Precio_Aux_Combinado_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Original_Precio_Aux_Combinado_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_Activar_Siempre_Combinado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(327).Value = CType(Original_Obligatoriedad_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_Tipo_Asociacion_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(329).Value = CType(Original_Depto_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_Maxipantalla_Asoc_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(331).Value = CType(Original_Articulo_Con_Puntos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_Puntos_Extras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(333).Value = CType(Original_Puntos_Por_Cada_X_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_Puntos_Regalar_Y_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(335).Value = CType(Original_Articulo_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_Puntos_Necesarios_Art_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(337).Value = CType(Original_Precio_Modificable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_SDO_Aplicar_x_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(339).Value = CType(Original_SDO_Depar_Aplicar,Decimal)
            If (Original_SDO_Desc_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SDO_Desc_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_SDO_Desc_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_SDO_Plu_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_SDO_Por_Cada_Unidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_SDO_Tipo_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_SDO_Tipo_Precio_Aplicar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(345).Value = CType(Original_Activar_Coste_Manual_En_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_Coste_Manual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(347).Value = CType(Original_Fecha_Inicial_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_Fecha_Final_Oferta,Date)
            Me.Adapter.UpdateCommand.Parameters(349).Value = CType(Original_Tipo_Oferta_Activa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_Oferta1_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(351).Value = CType(Original_Oferta1_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_Oferta2_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(353).Value = CType(Original_Oferta2_x_Uds_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_Oferta2_Plu_Regalo,Decimal)
            If (Original_Oferta2_Descrip_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Oferta2_Descrip_Regalo")
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(Original_Oferta2_Descrip_Regalo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_Oferta3_Primeras_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(357).Value = CType(Original_Oferta3_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_Oferta3_Precio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(359).Value = CType(Original_Oferta3_Siguientes_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_Oferta3_Precio_Siguientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(361).Value = CType(Original_Oferta4_Cada_x_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_Oferta4_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(363).Value = CType(Original_ArticuloModificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_Tara,Decimal)
            Me.Adapter.UpdateCommand.Parameters(365).Value = CType(Original_Aplicar_Precio_PorTyc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_Articulo_ConRebajas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(367).Value = CType(Original_Articulo_Visible_EnTpv,Boolean)
            Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_Dto_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(369).Value = CType(Original_Dto_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_Dto_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(371).Value = CType(Original_Precio_Rebajas_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_Precio_Rebajas_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(373).Value = CType(Original_Precio_Rebajas_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_Oferta5_Desde_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(375).Value = CType(Original_Oferta5_Hasta_x_Uds_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_Oferta5_Precio_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(377).Value = CType(Original_Oferta5_Descuento_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_Oferta5_Desde_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(379).Value = CType(Original_Oferta5_Hasta_x_Uds_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_Oferta5_Precio_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(381).Value = CType(Original_Oferta5_Descuento_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_Oferta5_Desde_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(383).Value = CType(Original_Oferta5_Hasta_x_Uds_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_Oferta5_Precio_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(385).Value = CType(Original_Oferta5_Descuento_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_Oferta5_Desde_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(387).Value = CType(Original_Oferta5_Hasta_x_Uds_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_Oferta5_Precio_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(389).Value = CType(Original_Oferta5_Descuento_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_CodigoAsocSugerencias,Decimal)
            If (Original_Prefijo_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Prefijo_Texto_Oferta")
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(Original_Prefijo_Texto_Oferta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(393).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_Dto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(395).Value = CType(Original_Dto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_Dto5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(397).Value = CType(Original_AplicarDtosDelArticuloEn_Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_AplicarDtosDelArticuloEn_Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(399).Value = CType(Original_Oferta2_Dep_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_NO_VenderComoInvitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(401).Value = CType(Original_Oferta2_TipoPrecio_Primeras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_Producto_Servicio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(403).Value = CType(Original_RegimenIvaForzado,Integer)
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
