Option Strict Off
Option Explicit On

Partial Public Class DsArticulos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticulosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddArticulosRow( _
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
                    ByVal Codigo_Marca As Decimal,  _
                    ByVal Codigo_TipoArticulo As Decimal,  _
                    ByVal Bloqueo_Compras As Boolean,  _
                    ByVal Motivo_Bloqueo_Compras As String,  _
                    ByVal Bloqueo_Ventas As Boolean,  _
                    ByVal Motivo_Bloqueo_Ventas As String,  _
                    ByVal Observaciones_Factur As String,  _
                    ByVal Es_Articulo_Vendible_TPV As Boolean,  _
                    ByVal Es_Articulo_Vendible_Gestion As Boolean,  _
                    ByVal PuntoVerde_Por_Importe_Porcentaje As Decimal,  _
                    ByVal PuntoVerde_Importe As Decimal,  _
                    ByVal PuntoVerde_Porcentaje As Decimal,  _
                    ByVal PuntoVerde_IncluirEnElPrecio As Boolean,  _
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
                    ByVal Tara As Decimal,  _
                    ByVal ArticuloModificado As Boolean,  _
                    ByVal Articulo_Entrada As Boolean,  _
                    ByVal Adulto_Menos As Decimal,  _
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
                    ByVal CodigoAsocTratamiento As Decimal,  _
                    ByVal CodigoAsocBono As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Descrip_Etiqueta_4 As String,  _
                    ByVal Descrip_Etiqueta_5 As String,  _
                    ByVal Descrip_Etiqueta_6 As String,  _
                    ByVal Sumar_Restar_AlFinal As Decimal,  _
                    ByVal Precio_Rebajas_1 As Decimal,  _
                    ByVal Precio_Rebajas_2 As Decimal,  _
                    ByVal Precio_Rebajas_3 As Decimal,  _
                    ByVal Dto_Rebajas_1 As Decimal,  _
                    ByVal Dto_Rebajas_2 As Decimal,  _
                    ByVal Dto_Rebajas_3 As Decimal,  _
                    ByVal Temporada As String,  _
                    ByVal Articulo_ConRebajas As Boolean,  _
                    ByVal Articulo_TyC As Boolean,  _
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
                    ByVal FechaUltimaModificacion As Date) As ArticulosRow
            Dim rowArticulosRow As ArticulosRow = CType(Me.NewRow,ArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, CodFamilia, CodSubfamilia, Es_Inventariable, Cod_IVA_Compra, Uds_Iniciales, Importe_Inicial, Uds_Compra, Importe_Compra, PMC, UPC, Proveedor_Por_Defecto, Tipo_Envase_Unidad, Uds_Por_Caja, Precio_Por_Caja, Emitir_Etiqueta, Descrip_Etiqueta_1, Descrip_Etiqueta_2, Descrip_Etiqueta_3, Proporcion_Ud_Superior, Precio_Venta_Ud_Superior, Es_Escandallado, Es_Autoescandallado, Uds_Escandalladas, Total_Escandallo_A_PMC, Total_Escandallo_A_UPC, Cambiar_PVP_Entrar_AlbaC, Por_Increm_Precio_1, Por_Increm_Precio_2, Por_Increm_Precio_3, Por_Increm_Precio_4, Por_Increm_Precio_5, Tipo_Redondeo, Multiplo_Redondeo, No_Dto_Compra_Calculo_Coste, Cambiar_Precio_Si_Result_Mayor_Actual, Es_Coeficientes, Cod_Depto_Venta, Ruta_Grafico, Descripcion_Abreviada, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Descripcion_Graf_Lin_1, Descripcion_Graf_Lin_2, Descripcion_Graf_Lin_3, Color_Fondo, Color_Letra, Codigo_IVA_Venta, Impresora_Aux, Es_Vendible, Es_Descripcion_Libre, Es_Confirmacion_Precio, Es_Peso, Es_Comisionable, Es_Articulo_Dos_Por_Uno, Es_No_Imprimir_Ticket_Si_Cero, Es_No_Avisar_Si_Precio_O_Uds_Cero, Es_Avisar_Modific_Precio_Peso, PVP1, PVP2, PVP3, PVP4, PVP5, Por_Comision1, Por_Comision2, Por_Comision3, Por_Comision4, Por_Comision5, Descripcion_Proporcion_1, Es_Activar_Proporcion_2, Es_Activar_Proporcion_3, Es_Activar_Proporcion_4, Es_Activar_Proporcion_5, Es_Activar_Proporcion_6, Es_Activar_Proporcion_7, Es_Activar_Proporcion_8, Es_Activar_Proporcion_9, Cantidad_Descontar_Proporcion_2, Cantidad_Descontar_Proporcion_3, Cantidad_Descontar_Proporcion_4, Cantidad_Descontar_Proporcion_5, Cantidad_Descontar_Proporcion_6, Cantidad_Descontar_Proporcion_7, Cantidad_Descontar_Proporcion_8, Cantidad_Descontar_Proporcion_9, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_Proporcion_7, PVP1_Proporcion_8, PVP1_Proporcion_9, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_6, PVP2_Proporcion_7, PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_Proporcion_8, PVP5_Proporcion_9, PLU_Descontar_Proporcion_2, PLU_Descontar_Proporcion_3, PLU_Descontar_Proporcion_4, PLU_Descontar_Proporcion_5, PLU_Descontar_Proporcion_6, PLU_Descontar_Proporcion_7, PLU_Descontar_Proporcion_8, PLU_Descontar_Proporcion_9, Codigo_Perfil_Comentario, Es_Combinable, Precio_Base_Combinado_1, Precio_Base_Combinado_2, Precio_Base_Combinado_3, Precio_Base_Combinado_4, Precio_Base_Combinado_5, Precio_Aux_Combinado_1, Precio_Aux_Combinado_2, Precio_Aux_Combinado_3, Precio_Aux_Combinado_4, Precio_Aux_Combinado_5, Es_Activar_Siempre_Combinado, Obligatoriedad_Combinado, Tipo_Asociacion_Combinado, Codigo_Depto_Asoc_Combinado, Codigo_Maxipantalla_Asoc_Combinado, Es_Articulo_Con_Puntos, Puntos_Extra, Puntos_Por_Cada_X_Importe, Puntos_Regalar_Y_Puntos, Es_Articulo_Regalo, Puntos_Necesarios_Articulo_Regalo, Es_Modificado_Etiquetas, Es_PlatoDeMenu, CodigoAsocMenu, CodigoAsocFastFood, Descripcion_Combinado, UltimaFechaUPC, ActivarComentAuto, Precio_Modificable, SDO_Por_Cada_Unidad, SDO_Aplicar_x_Unidades, SDO_Tipo_Aplicar, SDO_Plu_Aplicar, SDO_Depar_Aplicar, SDO_Tipo_Precio_Aplicar, SDO_Desc_Texto_Oferta, Tipo_Escandallo, Articulo_Trazabilidad, Perfil_Trazabilidad, Codigo_Marca, Codigo_TipoArticulo, Bloqueo_Compras, Motivo_Bloqueo_Compras, Bloqueo_Ventas, Motivo_Bloqueo_Ventas, Observaciones_Factur, Es_Articulo_Vendible_TPV, Es_Articulo_Vendible_Gestion, PuntoVerde_Por_Importe_Porcentaje, PuntoVerde_Importe, PuntoVerde_Porcentaje, PuntoVerde_IncluirEnElPrecio, Activar_Coste_Manual_En_Ventas, Coste_Manual, Fecha_Inicial_Oferta, Fecha_Final_Oferta, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, Oferta2_Cada_x_Uds, Oferta2_x_Uds_Regalo, Oferta2_Plu_Regalo, Oferta2_Descrip_Regalo, Oferta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, Oferta3_Precio_Primeras, Oferta3_Siguientes_x_Uds, Oferta3_Precio_Siguientes, Oferta4_Cada_x_Uds, Oferta4_Precio, Tara, ArticuloModificado, Articulo_Entrada, Adulto_Menos, Tipo_Precio_Consumicion, Numero_Consumiciones_Entrada, Articulo_Apto_Menores, Articulo_Con_Num_Serie, Comentario_TipoEntrada1, Comentario_TipoEntrada2, Comentario_TipoEntrada3, Pedir_Relaciones_Publicas, Opcion_Impresion_Entradas, Disenyo_Entradas, Opcion_Impresion_Consumiciones, Disenyo_Consumiciones, Numero_Prendas, Es_Guardarropa, Num_Impresiones_Guardarropa, Codigo_ConfigGuardarropa, CodigoAsocTratamiento, CodigoAsocBono, Producto_Servicio, Descrip_Etiqueta_4, Descrip_Etiqueta_5, Descrip_Etiqueta_6, Sumar_Restar_AlFinal, Precio_Rebajas_1, Precio_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_1, Dto_Rebajas_2, Dto_Rebajas_3, Temporada, Articulo_ConRebajas, Articulo_TyC, Aplicar_Precio_PorTyc, Activar_DefinicionTyC_1, Activar_DefinicionTyC_2, Activar_DefinicionTyC_3, Nombre_DefinicionTyC_1, Nombre_DefinicionTyC_2, Nombre_DefinicionTyC_3, Control_Precios_Albaranes, Modelo, Libre1, Libre2, Libre3, Oferta5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, Oferta5_Precio_1, Oferta5_Descuento_1, Oferta5_Desde_x_Uds_2, Oferta5_Hasta_x_Uds_2, Oferta5_Precio_2, Oferta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x_Uds_3, Oferta5_Precio_3, Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, Oferta5_Hasta_x_Uds_4, Oferta5_Precio_4, Oferta5_Descuento_4, CodigoAsocSugerencias, Articulo_Inactivo, Anyadir_Incremento_IVA, Trazabilidad_en_TPV, Coeficiente_PrePedidos, Tipo_Redondeo_PrePedidos, CodigoAsocPack, CodigoAsocPerfilSuplementos, Prefijo_Texto_Oferta, Articulo_Web, ArticuloDestacable_Web, PerfilComentarios_Jalsavelnda, PerfilSuplementos_Jalsavelnda, Articulo_Con_Alergias, Dto1, Dto2, Dto3, Dto4, Dto5, AplicarDtosDelArticuloEn_Proporciones, AplicarDtosDelArticuloEn_Combinados, AplicarDtosDelArticuloEn_Tyc, Cuenta_PGC_Ventas, Cuenta_PGC_Compras, Es_Modificado_Etiquetas_PrecioDto_1, Es_Modificado_Etiquetas_PrecioDto_2, Es_Modificado_Etiquetas_PrecioDto_3, Es_Modificado_Etiquetas_PrecioDto_4, Es_Modificado_Etiquetas_PrecioDto_5, Producto_Outlet, KeyWords, DescAmpliada_Etiquetas, Oferta2_Dep_Regalo, Descripcion_Ampliada, Descripcion_Adicional, PerfilComentarios_SyleNex, RutaGrafico_SyleNex, ForzarComentarioLibre_SyleNex, NO_VenderComoInvitacion, Oferta2_TipoPrecio_Primeras, RegimenIvaForzado, FechaUltimaModificacion}
            rowArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulosRow)
            Return rowArticulosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As ArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ArticulosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticulosDataTable = CType(MyBase.Clone,ArticulosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticulosDataTable()
        End Function
        
    End Class
    
End Class
