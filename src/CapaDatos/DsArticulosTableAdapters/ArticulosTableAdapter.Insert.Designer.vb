Option Strict Off
Option Explicit On

Namespace DsArticulosTableAdapters
    
    Partial Public Class ArticulosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal FechaUltimaModificacion As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(CodFamilia,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CodSubfamilia,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Es_Inventariable,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cod_IVA_Compra,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Uds_Iniciales,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Importe_Inicial,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Uds_Compra,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Importe_Compra,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Proveedor_Por_Defecto,Decimal)
            If (Tipo_Envase_Unidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Envase_Unidad")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Tipo_Envase_Unidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Uds_Por_Caja,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Precio_Por_Caja,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Emitir_Etiqueta,Boolean)
            If (Descrip_Etiqueta_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_1")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Descrip_Etiqueta_1,String)
            End If
            If (Descrip_Etiqueta_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_2")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descrip_Etiqueta_2,String)
            End If
            If (Descrip_Etiqueta_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_3")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Descrip_Etiqueta_3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Proporcion_Ud_Superior,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Precio_Venta_Ud_Superior,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Es_Escandallado,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Es_Autoescandallado,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Uds_Escandalladas,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Total_Escandallo_A_PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Total_Escandallo_A_UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Cambiar_PVP_Entrar_AlbaC,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Por_Increm_Precio_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Por_Increm_Precio_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Por_Increm_Precio_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Por_Increm_Precio_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Por_Increm_Precio_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Tipo_Redondeo,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Multiplo_Redondeo,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(No_Dto_Compra_Calculo_Coste,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Cambiar_Precio_Si_Result_Mayor_Actual,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Es_Coeficientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Cod_Depto_Venta,Decimal)
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Ruta_Grafico,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Descripcion_Abreviada,String)
            End If
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Display")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Descripcion_Display,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Descripcion_Cocina,String)
            End If
            If (Descripcion_Graf_Lin_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_1")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Descripcion_Graf_Lin_1,String)
            End If
            If (Descripcion_Graf_Lin_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_2")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Descripcion_Graf_Lin_2,String)
            End If
            If (Descripcion_Graf_Lin_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_3")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Descripcion_Graf_Lin_3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Color_Fondo,Integer)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Color_Letra,Integer)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Codigo_IVA_Venta,Decimal)
            If (Impresora_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Impresora_Aux")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Impresora_Aux,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Es_Vendible,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Es_Descripcion_Libre,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Es_Confirmacion_Precio,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Es_Peso,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Es_Comisionable,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Es_Articulo_Dos_Por_Uno,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Es_No_Imprimir_Ticket_Si_Cero,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Es_No_Avisar_Si_Precio_O_Uds_Cero,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Es_Avisar_Modific_Precio_Peso,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(PVP1,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(PVP2,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(PVP3,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(PVP4,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(PVP5,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Por_Comision1,Decimal)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Por_Comision2,Decimal)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Por_Comision3,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Por_Comision4,Decimal)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Por_Comision5,Decimal)
            If (Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_1")
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Descripcion_Proporcion_1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Es_Activar_Proporcion_2,Boolean)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Es_Activar_Proporcion_3,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Es_Activar_Proporcion_4,Boolean)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Es_Activar_Proporcion_5,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Es_Activar_Proporcion_6,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Es_Activar_Proporcion_7,Boolean)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Es_Activar_Proporcion_8,Boolean)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Es_Activar_Proporcion_9,Boolean)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Cantidad_Descontar_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Cantidad_Descontar_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Cantidad_Descontar_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Cantidad_Descontar_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Cantidad_Descontar_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(Cantidad_Descontar_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Cantidad_Descontar_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Cantidad_Descontar_Proporcion_9,Decimal)
            If (Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_2")
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Descripcion_Proporcion_2,String)
            End If
            If (Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_3")
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Descripcion_Proporcion_3,String)
            End If
            If (Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_4")
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Descripcion_Proporcion_4,String)
            End If
            If (Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_5")
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Descripcion_Proporcion_5,String)
            End If
            If (Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_6")
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Descripcion_Proporcion_6,String)
            End If
            If (Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_7")
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Descripcion_Proporcion_7,String)
            End If
            If (Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_8")
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Descripcion_Proporcion_8,String)
            End If
            If (Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_9")
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Descripcion_Proporcion_9,String)
            End If
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(PVP1_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(PVP1_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(PVP1_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(PVP1_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(PVP1_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(PVP1_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(PVP1_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(PVP1_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(PVP2_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(PVP2_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(PVP2_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(PVP2_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(PVP2_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(PVP2_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(PVP2_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(PVP2_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(PVP3_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(PVP3_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(PVP3_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(PVP3_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(PVP3_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(PVP3_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(PVP3_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(PVP3_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(PVP4_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(PVP4_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(PVP4_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(PVP4_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(123).Value = CType(PVP4_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(124).Value = CType(PVP4_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(125).Value = CType(PVP4_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(126).Value = CType(PVP4_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(127).Value = CType(PVP5_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(128).Value = CType(PVP5_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(129).Value = CType(PVP5_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(130).Value = CType(PVP5_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(131).Value = CType(PVP5_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(132).Value = CType(PVP5_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(133).Value = CType(PVP5_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(134).Value = CType(PVP5_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(135).Value = CType(PLU_Descontar_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(PLU_Descontar_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(137).Value = CType(PLU_Descontar_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(138).Value = CType(PLU_Descontar_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(139).Value = CType(PLU_Descontar_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(140).Value = CType(PLU_Descontar_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(PLU_Descontar_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(PLU_Descontar_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(Codigo_Perfil_Comentario,Decimal)
            Me.Adapter.InsertCommand.Parameters(144).Value = CType(Es_Combinable,Boolean)
            Me.Adapter.InsertCommand.Parameters(145).Value = CType(Precio_Base_Combinado_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(146).Value = CType(Precio_Base_Combinado_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(147).Value = CType(Precio_Base_Combinado_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(148).Value = CType(Precio_Base_Combinado_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(149).Value = CType(Precio_Base_Combinado_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(150).Value = CType(Precio_Aux_Combinado_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(151).Value = CType(Precio_Aux_Combinado_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(152).Value = CType(Precio_Aux_Combinado_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(153).Value = CType(Precio_Aux_Combinado_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(154).Value = CType(Precio_Aux_Combinado_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(155).Value = CType(Es_Activar_Siempre_Combinado,Boolean)
            Me.Adapter.InsertCommand.Parameters(156).Value = CType(Obligatoriedad_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(157).Value = CType(Tipo_Asociacion_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(158).Value = CType(Codigo_Depto_Asoc_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(159).Value = CType(Codigo_Maxipantalla_Asoc_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(160).Value = CType(Es_Articulo_Con_Puntos,Boolean)
            Me.Adapter.InsertCommand.Parameters(161).Value = CType(Puntos_Extra,Decimal)
            Me.Adapter.InsertCommand.Parameters(162).Value = CType(Puntos_Por_Cada_X_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(163).Value = CType(Puntos_Regalar_Y_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(164).Value = CType(Es_Articulo_Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(165).Value = CType(Puntos_Necesarios_Articulo_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(166).Value = CType(Es_Modificado_Etiquetas,Boolean)
            Me.Adapter.InsertCommand.Parameters(167).Value = CType(Es_PlatoDeMenu,Boolean)
            Me.Adapter.InsertCommand.Parameters(168).Value = CType(CodigoAsocMenu,Decimal)
            Me.Adapter.InsertCommand.Parameters(169).Value = CType(CodigoAsocFastFood,Decimal)
            If (Descripcion_Combinado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Combinado")
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(Descripcion_Combinado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(171).Value = CType(UltimaFechaUPC,Date)
            Me.Adapter.InsertCommand.Parameters(172).Value = CType(ActivarComentAuto,Boolean)
            Me.Adapter.InsertCommand.Parameters(173).Value = CType(Precio_Modificable,Boolean)
            Me.Adapter.InsertCommand.Parameters(174).Value = CType(SDO_Por_Cada_Unidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(175).Value = CType(SDO_Aplicar_x_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(176).Value = CType(SDO_Tipo_Aplicar,Decimal)
            Me.Adapter.InsertCommand.Parameters(177).Value = CType(SDO_Plu_Aplicar,Decimal)
            Me.Adapter.InsertCommand.Parameters(178).Value = CType(SDO_Depar_Aplicar,Decimal)
            Me.Adapter.InsertCommand.Parameters(179).Value = CType(SDO_Tipo_Precio_Aplicar,Decimal)
            If (SDO_Desc_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SDO_Desc_Texto_Oferta")
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(SDO_Desc_Texto_Oferta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(181).Value = CType(Tipo_Escandallo,Decimal)
            Me.Adapter.InsertCommand.Parameters(182).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(183).Value = CType(Perfil_Trazabilidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(184).Value = CType(Bloqueo_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(185).Value = CType(Bloqueo_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(186).Value = CType(Codigo_Marca,Decimal)
            Me.Adapter.InsertCommand.Parameters(187).Value = CType(Codigo_TipoArticulo,Decimal)
            If (Motivo_Bloqueo_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Bloqueo_Compras")
            Else
                Me.Adapter.InsertCommand.Parameters(188).Value = CType(Motivo_Bloqueo_Compras,String)
            End If
            If (Motivo_Bloqueo_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Bloqueo_Ventas")
            Else
                Me.Adapter.InsertCommand.Parameters(189).Value = CType(Motivo_Bloqueo_Ventas,String)
            End If
            If (Observaciones_Factur Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones_Factur")
            Else
                Me.Adapter.InsertCommand.Parameters(190).Value = CType(Observaciones_Factur,String)
            End If
            Me.Adapter.InsertCommand.Parameters(191).Value = CType(Es_Articulo_Vendible_Gestion,Boolean)
            Me.Adapter.InsertCommand.Parameters(192).Value = CType(Es_Articulo_Vendible_TPV,Boolean)
            Me.Adapter.InsertCommand.Parameters(193).Value = CType(PuntoVerde_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(194).Value = CType(PuntoVerde_IncluirEnElPrecio,Boolean)
            Me.Adapter.InsertCommand.Parameters(195).Value = CType(PuntoVerde_Por_Importe_Porcentaje,Decimal)
            Me.Adapter.InsertCommand.Parameters(196).Value = CType(PuntoVerde_Porcentaje,Decimal)
            Me.Adapter.InsertCommand.Parameters(197).Value = CType(Activar_Coste_Manual_En_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(198).Value = CType(Coste_Manual,Decimal)
            Me.Adapter.InsertCommand.Parameters(199).Value = CType(Fecha_Inicial_Oferta,Date)
            Me.Adapter.InsertCommand.Parameters(200).Value = CType(Fecha_Final_Oferta,Date)
            Me.Adapter.InsertCommand.Parameters(201).Value = CType(Tipo_Oferta_Activa,Decimal)
            Me.Adapter.InsertCommand.Parameters(202).Value = CType(Oferta1_Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(203).Value = CType(Oferta1_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(204).Value = CType(Oferta2_Cada_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(205).Value = CType(Oferta2_x_Uds_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(206).Value = CType(Oferta2_Plu_Regalo,Decimal)
            If (Oferta2_Descrip_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Oferta2_Descrip_Regalo")
            Else
                Me.Adapter.InsertCommand.Parameters(207).Value = CType(Oferta2_Descrip_Regalo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(208).Value = CType(Oferta3_Primeras_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(209).Value = CType(Oferta3_TipoPrecio_Primeras,Decimal)
            Me.Adapter.InsertCommand.Parameters(210).Value = CType(Oferta3_Precio_Primeras,Decimal)
            Me.Adapter.InsertCommand.Parameters(211).Value = CType(Oferta3_Siguientes_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(212).Value = CType(Oferta3_Precio_Siguientes,Decimal)
            Me.Adapter.InsertCommand.Parameters(213).Value = CType(Oferta4_Cada_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(214).Value = CType(Oferta4_Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(215).Value = CType(ArticuloModificado,Boolean)
            Me.Adapter.InsertCommand.Parameters(216).Value = CType(Tara,Decimal)
            Me.Adapter.InsertCommand.Parameters(217).Value = CType(Adulto_Menos,Decimal)
            Me.Adapter.InsertCommand.Parameters(218).Value = CType(Articulo_Entrada,Boolean)
            Me.Adapter.InsertCommand.Parameters(219).Value = CType(Tipo_Precio_Consumicion,Decimal)
            Me.Adapter.InsertCommand.Parameters(220).Value = CType(Numero_Consumiciones_Entrada,Decimal)
            Me.Adapter.InsertCommand.Parameters(221).Value = CType(Articulo_Apto_Menores,Boolean)
            Me.Adapter.InsertCommand.Parameters(222).Value = CType(Articulo_Con_Num_Serie,Boolean)
            If (Comentario_TipoEntrada1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_TipoEntrada1")
            Else
                Me.Adapter.InsertCommand.Parameters(223).Value = CType(Comentario_TipoEntrada1,String)
            End If
            If (Comentario_TipoEntrada2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_TipoEntrada2")
            Else
                Me.Adapter.InsertCommand.Parameters(224).Value = CType(Comentario_TipoEntrada2,String)
            End If
            If (Comentario_TipoEntrada3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_TipoEntrada3")
            Else
                Me.Adapter.InsertCommand.Parameters(225).Value = CType(Comentario_TipoEntrada3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(226).Value = CType(Pedir_Relaciones_Publicas,Boolean)
            Me.Adapter.InsertCommand.Parameters(227).Value = CType(Opcion_Impresion_Entradas,Decimal)
            If (Disenyo_Entradas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Entradas")
            Else
                Me.Adapter.InsertCommand.Parameters(228).Value = CType(Disenyo_Entradas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(229).Value = CType(Opcion_Impresion_Consumiciones,Decimal)
            If (Disenyo_Consumiciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Consumiciones")
            Else
                Me.Adapter.InsertCommand.Parameters(230).Value = CType(Disenyo_Consumiciones,String)
            End If
            Me.Adapter.InsertCommand.Parameters(231).Value = CType(Numero_Prendas,Decimal)
            Me.Adapter.InsertCommand.Parameters(232).Value = CType(Es_Guardarropa,Boolean)
            Me.Adapter.InsertCommand.Parameters(233).Value = CType(Num_Impresiones_Guardarropa,Decimal)
            Me.Adapter.InsertCommand.Parameters(234).Value = CType(Codigo_ConfigGuardarropa,Decimal)
            Me.Adapter.InsertCommand.Parameters(235).Value = CType(CodigoAsocBono,Decimal)
            Me.Adapter.InsertCommand.Parameters(236).Value = CType(CodigoAsocTratamiento,Decimal)
            Me.Adapter.InsertCommand.Parameters(237).Value = CType(Producto_Servicio,Decimal)
            Me.Adapter.InsertCommand.Parameters(238).Value = CType(Articulo_ConRebajas,Boolean)
            Me.Adapter.InsertCommand.Parameters(239).Value = CType(Articulo_TyC,Boolean)
            If (Descrip_Etiqueta_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_4")
            Else
                Me.Adapter.InsertCommand.Parameters(240).Value = CType(Descrip_Etiqueta_4,String)
            End If
            If (Descrip_Etiqueta_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_5")
            Else
                Me.Adapter.InsertCommand.Parameters(241).Value = CType(Descrip_Etiqueta_5,String)
            End If
            If (Descrip_Etiqueta_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Etiqueta_6")
            Else
                Me.Adapter.InsertCommand.Parameters(242).Value = CType(Descrip_Etiqueta_6,String)
            End If
            Me.Adapter.InsertCommand.Parameters(243).Value = CType(Dto_Rebajas_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(244).Value = CType(Dto_Rebajas_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(245).Value = CType(Dto_Rebajas_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(246).Value = CType(Precio_Rebajas_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(247).Value = CType(Precio_Rebajas_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(248).Value = CType(Precio_Rebajas_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(249).Value = CType(Sumar_Restar_AlFinal,Decimal)
            If (Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada")
            Else
                Me.Adapter.InsertCommand.Parameters(250).Value = CType(Temporada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(251).Value = CType(Aplicar_Precio_PorTyc,Boolean)
            Me.Adapter.InsertCommand.Parameters(252).Value = CType(Activar_DefinicionTyC_1,Boolean)
            Me.Adapter.InsertCommand.Parameters(253).Value = CType(Activar_DefinicionTyC_2,Boolean)
            Me.Adapter.InsertCommand.Parameters(254).Value = CType(Activar_DefinicionTyC_3,Boolean)
            If (Nombre_DefinicionTyC_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_DefinicionTyC_1")
            Else
                Me.Adapter.InsertCommand.Parameters(255).Value = CType(Nombre_DefinicionTyC_1,String)
            End If
            If (Nombre_DefinicionTyC_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_DefinicionTyC_2")
            Else
                Me.Adapter.InsertCommand.Parameters(256).Value = CType(Nombre_DefinicionTyC_2,String)
            End If
            If (Nombre_DefinicionTyC_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_DefinicionTyC_3")
            Else
                Me.Adapter.InsertCommand.Parameters(257).Value = CType(Nombre_DefinicionTyC_3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(258).Value = CType(Control_Precios_Albaranes,Boolean)
            If (Modelo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Modelo")
            Else
                Me.Adapter.InsertCommand.Parameters(259).Value = CType(Modelo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(260).Value = CType(Libre1,Boolean)
            Me.Adapter.InsertCommand.Parameters(261).Value = CType(Libre2,Boolean)
            Me.Adapter.InsertCommand.Parameters(262).Value = CType(Libre3,Boolean)
            Me.Adapter.InsertCommand.Parameters(263).Value = CType(Oferta5_Desde_x_Uds_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(264).Value = CType(Oferta5_Hasta_x_Uds_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(265).Value = CType(Oferta5_Precio_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(266).Value = CType(Oferta5_Descuento_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(267).Value = CType(Oferta5_Desde_x_Uds_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(268).Value = CType(Oferta5_Hasta_x_Uds_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(269).Value = CType(Oferta5_Precio_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(270).Value = CType(Oferta5_Descuento_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(271).Value = CType(Oferta5_Desde_x_Uds_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(272).Value = CType(Oferta5_Hasta_x_Uds_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(273).Value = CType(Oferta5_Precio_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(274).Value = CType(Oferta5_Descuento_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(275).Value = CType(Oferta5_Desde_x_Uds_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(276).Value = CType(Oferta5_Hasta_x_Uds_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(277).Value = CType(Oferta5_Precio_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(278).Value = CType(Oferta5_Descuento_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(279).Value = CType(CodigoAsocSugerencias,Decimal)
            Me.Adapter.InsertCommand.Parameters(280).Value = CType(Articulo_Inactivo,Boolean)
            Me.Adapter.InsertCommand.Parameters(281).Value = CType(Anyadir_Incremento_IVA,Boolean)
            Me.Adapter.InsertCommand.Parameters(282).Value = CType(Trazabilidad_en_TPV,Boolean)
            Me.Adapter.InsertCommand.Parameters(283).Value = CType(Coeficiente_PrePedidos,Decimal)
            Me.Adapter.InsertCommand.Parameters(284).Value = CType(Tipo_Redondeo_PrePedidos,Decimal)
            Me.Adapter.InsertCommand.Parameters(285).Value = CType(CodigoAsocPack,Decimal)
            Me.Adapter.InsertCommand.Parameters(286).Value = CType(CodigoAsocPerfilSuplementos,Decimal)
            If (Prefijo_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prefijo_Texto_Oferta")
            Else
                Me.Adapter.InsertCommand.Parameters(287).Value = CType(Prefijo_Texto_Oferta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(288).Value = CType(Articulo_Web,Boolean)
            Me.Adapter.InsertCommand.Parameters(289).Value = CType(ArticuloDestacable_Web,Boolean)
            Me.Adapter.InsertCommand.Parameters(290).Value = CType(PerfilComentarios_Jalsavelnda,Decimal)
            Me.Adapter.InsertCommand.Parameters(291).Value = CType(PerfilSuplementos_Jalsavelnda,Decimal)
            Me.Adapter.InsertCommand.Parameters(292).Value = CType(Articulo_Con_Alergias,Boolean)
            Me.Adapter.InsertCommand.Parameters(293).Value = CType(Dto1,Decimal)
            Me.Adapter.InsertCommand.Parameters(294).Value = CType(Dto2,Decimal)
            Me.Adapter.InsertCommand.Parameters(295).Value = CType(Dto3,Decimal)
            Me.Adapter.InsertCommand.Parameters(296).Value = CType(Dto4,Decimal)
            Me.Adapter.InsertCommand.Parameters(297).Value = CType(Dto5,Decimal)
            Me.Adapter.InsertCommand.Parameters(298).Value = CType(AplicarDtosDelArticuloEn_Proporciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(299).Value = CType(AplicarDtosDelArticuloEn_Combinados,Boolean)
            Me.Adapter.InsertCommand.Parameters(300).Value = CType(AplicarDtosDelArticuloEn_Tyc,Boolean)
            If (Cuenta_PGC_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Ventas")
            Else
                Me.Adapter.InsertCommand.Parameters(301).Value = CType(Cuenta_PGC_Ventas,String)
            End If
            If (Cuenta_PGC_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Compras")
            Else
                Me.Adapter.InsertCommand.Parameters(302).Value = CType(Cuenta_PGC_Compras,String)
            End If
            Me.Adapter.InsertCommand.Parameters(303).Value = CType(Es_Modificado_Etiquetas_PrecioDto_1,Boolean)
            Me.Adapter.InsertCommand.Parameters(304).Value = CType(Es_Modificado_Etiquetas_PrecioDto_2,Boolean)
            Me.Adapter.InsertCommand.Parameters(305).Value = CType(Es_Modificado_Etiquetas_PrecioDto_3,Boolean)
            Me.Adapter.InsertCommand.Parameters(306).Value = CType(Es_Modificado_Etiquetas_PrecioDto_4,Boolean)
            Me.Adapter.InsertCommand.Parameters(307).Value = CType(Es_Modificado_Etiquetas_PrecioDto_5,Boolean)
            Me.Adapter.InsertCommand.Parameters(308).Value = CType(Producto_Outlet,Boolean)
            If (KeyWords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyWords")
            Else
                Me.Adapter.InsertCommand.Parameters(309).Value = CType(KeyWords,String)
            End If
            If (DescAmpliada_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Etiquetas")
            Else
                Me.Adapter.InsertCommand.Parameters(310).Value = CType(DescAmpliada_Etiquetas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(311).Value = CType(Oferta2_Dep_Regalo,Decimal)
            If (Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada")
            Else
                Me.Adapter.InsertCommand.Parameters(312).Value = CType(Descripcion_Ampliada,String)
            End If
            If (Descripcion_Adicional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Adicional")
            Else
                Me.Adapter.InsertCommand.Parameters(313).Value = CType(Descripcion_Adicional,String)
            End If
            Me.Adapter.InsertCommand.Parameters(314).Value = CType(PerfilComentarios_SyleNex,Decimal)
            If (RutaGrafico_SyleNex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaGrafico_SyleNex")
            Else
                Me.Adapter.InsertCommand.Parameters(315).Value = CType(RutaGrafico_SyleNex,String)
            End If
            Me.Adapter.InsertCommand.Parameters(316).Value = CType(ForzarComentarioLibre_SyleNex,Boolean)
            Me.Adapter.InsertCommand.Parameters(317).Value = CType(NO_VenderComoInvitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(318).Value = CType(Oferta2_TipoPrecio_Primeras,Decimal)
            Me.Adapter.InsertCommand.Parameters(319).Value = CType(RegimenIvaForzado,Integer)
            Me.Adapter.InsertCommand.Parameters(320).Value = CType(FechaUltimaModificacion,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
