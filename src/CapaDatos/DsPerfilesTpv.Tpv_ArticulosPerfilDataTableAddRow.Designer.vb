Partial Public Class DsPerfilesTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tpv_ArticulosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ArticulosPerfilRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ArticulosPerfilRowChanged As Tpv_ArticulosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ArticulosPerfilRowDeleting As Tpv_ArticulosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ArticulosPerfilRowDeleted As Tpv_ArticulosPerfilRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTpv_ArticulosPerfilRow(ByVal row As Tpv_ArticulosPerfilRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTpv_ArticulosPerfilRow( _
                    ByVal Perfil As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Posicion_Pantalla As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Cod_Depto_Venta As Decimal,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Tipo_Agrupacion_General As Decimal,  _
                    ByVal Nivel_Impresion_Sub As Decimal,  _
                    ByVal Tipo_Agrupacion_General_Sub As Decimal,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Descripcion_Abreviada As String,  _
                    ByVal Descripcion_Graf_Lin_1 As String,  _
                    ByVal Descripcion_Graf_Lin_2 As String,  _
                    ByVal Descripcion_Graf_Lin_3 As String,  _
                    ByVal Color_Fondo As Integer,  _
                    ByVal Color_Letra As Integer,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Display As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Cod_Iva_Venta As Decimal,  _
                    ByVal Impresoras_Aux As String,  _
                    ByVal Vendible As Boolean,  _
                    ByVal Es_Articulo_Vendible_TPV As Boolean,  _
                    ByVal Descripcion_Libre As Boolean,  _
                    ByVal Confimacion_Precio As Boolean,  _
                    ByVal No_Imprimir_Ticket_Si_Valor_Cero As Boolean,  _
                    ByVal No_Avisar_Si_Precio_O_Unid_Cero As Boolean,  _
                    ByVal Avisar_Modif_Precio_Peso As Boolean,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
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
                    ByVal Iva As Decimal,  _
                    ByVal Es_Peso As Boolean,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal CodigoAsocMenu As Decimal,  _
                    ByVal CodigoAsocFastFood As Decimal,  _
                    ByVal zPrecio_Base1_Fastfood As Decimal,  _
                    ByVal zPrecio_Base2_Fastfood As Decimal,  _
                    ByVal zPrecio_Base3_Fastfood As Decimal,  _
                    ByVal zPrecio_Base4_Fastfood As Decimal,  _
                    ByVal zPrecio_Base5_Fastfood As Decimal,  _
                    ByVal zRedondear_Precio_Fastfood As Decimal,  _
                    ByVal Articulo_Dos_Por_Uno As Boolean,  _
                    ByVal SDO_Por_Cada_Unidad As Decimal,  _
                    ByVal SDO_Aplicar_x_Unidades As Decimal,  _
                    ByVal SDO_Tipo_Aplicar As Decimal,  _
                    ByVal SDO_Plu_Aplicar As Decimal,  _
                    ByVal SDO_Depar_Aplicar As Decimal,  _
                    ByVal SDO_Tipo_Precio_Aplicar As Decimal,  _
                    ByVal SDO_Desc_Texto_Oferta As String,  _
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
                    ByVal Entrada As Boolean,  _
                    ByVal CodigoAsocTratamiento As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Visible_EnTpv As Boolean,  _
                    ByVal Aplicar_Precio_PorTyc As Boolean,  _
                    ByVal ConRebajas As Boolean,  _
                    ByVal Precio_Rebajas_1 As Decimal,  _
                    ByVal Dto_Rebajas_1 As Decimal,  _
                    ByVal Precio_Rebajas_2 As Decimal,  _
                    ByVal Dto_Rebajas_2 As Decimal,  _
                    ByVal Precio_Rebajas_3 As Decimal,  _
                    ByVal Dto_Rebajas_3 As Decimal,  _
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
                    ByVal Tamanyo_Plus As Decimal,  _
                    ByVal Tamanyo_Plus_Sub As Decimal,  _
                    ByVal Pack_PrecioFijo_SumarPrecio As Decimal,  _
                    ByVal CodigoAsocPack As Decimal,  _
                    ByVal Prefijo_Texto_Oferta As String,  _
                    ByVal CodigoAsocPerfilSuplementos As Decimal,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Fastfood As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Tratamientos As Boolean,  _
                    ByVal Oferta2_Dep_Regalo As Decimal,  _
                    ByVal NO_VenderComoInvitacion As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Fastfood1 As Integer,  _
                    ByVal AplicarDtosDelArticuloEn_Tratamientos1 As Integer,  _
                    ByVal Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal RegimenIvaForzado As Integer) As Tpv_ArticulosPerfilRow
            Dim rowTpv_ArticulosPerfilRow As Tpv_ArticulosPerfilRow = CType(Me.NewRow,Tpv_ArticulosPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Cod_Articulo, Posicion_Pantalla, Descripcion, Cod_Depto_Venta, Nivel_Impresion, Tipo_Agrupacion_General, Nivel_Impresion_Sub, Tipo_Agrupacion_General_Sub, Ruta_Grafico, Descripcion_Abreviada, Descripcion_Graf_Lin_1, Descripcion_Graf_Lin_2, Descripcion_Graf_Lin_3, Color_Fondo, Color_Letra, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Cod_Iva_Venta, Impresoras_Aux, Vendible, Es_Articulo_Vendible_TPV, Descripcion_Libre, Confimacion_Precio, No_Imprimir_Ticket_Si_Valor_Cero, No_Avisar_Si_Precio_O_Unid_Cero, Avisar_Modif_Precio_Peso, PVP1, PVP2, PVP3, PVP4, PVP5, Descripcion_Proporcion_1, Activar_Proporcion_2, Activar_Proporcion_3, Activar_Proporcion_4, Activar_Proporcion_5, Activar_Proporcion_6, Activar_Proporcion_7, Activar_Proporcion_8, Activar_Proporcion_9, Cantidad_Descontar_Proporcion_2, Cantidad_Descontar_Proporcion_3, Cantidad_Descontar_Proporcion_4, Cantidad_Descontar_Proporcion_5, Cantidad_Descontar_Proporcion_6, Cantidad_Descontar_Proporcion_7, Cantidad_Descontar_Proporcion_8, Cantidad_Descontar_Proporcion_9, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_Proporcion_7, PVP1_Proporcion_8, PVP1_Proporcion_9, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_6, PVP2_Proporcion_7, PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_Proporcion_8, PVP5_Proporcion_9, PLU_Descontar_Proporcion_2, PLU_Descontar_Proporcion_3, PLU_Descontar_Proporcion_4, PLU_Descontar_Proporcion_5, PLU_Descontar_Proporcion_6, PLU_Descontar_Proporcion_7, PLU_Descontar_Proporcion_8, PLU_Descontar_Proporcion_9, Cod_Perfil_Comentario, Activar_Coment_Auto, Combinable, Descripcion_Combinado, Precio_Base_Combinado_1, Precio_Base_Combinado_2, Precio_Base_Combinado_3, Precio_Base_Combinado_4, Precio_Base_Combinado_5, Precio_Aux_Combinado_1, Precio_Aux_Combinado_2, Precio_Aux_Combinado_3, Precio_Aux_Combinado_4, Precio_Aux_Combinado_5, Activar_Siempre_Combinado, Obligatoriedad_Combinado, Tipo_Asociacion_Combinado, Depto_Asoc_Combinado, Maxipantalla_Asoc_Combinado, Articulo_Con_Puntos, Puntos_Extras, Puntos_Por_Cada_X_Importe, Puntos_Regalar_Y_Puntos, Articulo_Regalo, Puntos_Necesarios_Art_Regalo, Precio_Modificable, Iva, Es_Peso, PMC, UPC, CodigoAsocMenu, CodigoAsocFastFood, zPrecio_Base1_Fastfood, zPrecio_Base2_Fastfood, zPrecio_Base3_Fastfood, zPrecio_Base4_Fastfood, zPrecio_Base5_Fastfood, zRedondear_Precio_Fastfood, Articulo_Dos_Por_Uno, SDO_Por_Cada_Unidad, SDO_Aplicar_x_Unidades, SDO_Tipo_Aplicar, SDO_Plu_Aplicar, SDO_Depar_Aplicar, SDO_Tipo_Precio_Aplicar, SDO_Desc_Texto_Oferta, Activar_Coste_Manual_En_Ventas, Coste_Manual, Fecha_Inicial_Oferta, Fecha_Final_Oferta, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, Oferta2_Cada_x_Uds, Oferta2_x_Uds_Regalo, Oferta2_Plu_Regalo, Oferta2_Descrip_Regalo, Oferta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, Oferta3_Precio_Primeras, Oferta3_Siguientes_x_Uds, Oferta3_Precio_Siguientes, Oferta4_Cada_x_Uds, Oferta4_Precio, Tara, Entrada, CodigoAsocTratamiento, Producto_Servicio, Visible_EnTpv, Aplicar_Precio_PorTyc, ConRebajas, Precio_Rebajas_1, Dto_Rebajas_1, Precio_Rebajas_2, Dto_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_3, Oferta5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, Oferta5_Precio_1, Oferta5_Descuento_1, Oferta5_Desde_x_Uds_2, Oferta5_Hasta_x_Uds_2, Oferta5_Precio_2, Oferta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x_Uds_3, Oferta5_Precio_3, Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, Oferta5_Hasta_x_Uds_4, Oferta5_Precio_4, Oferta5_Descuento_4, CodigoAsocSugerencias, Tamanyo_Plus, Tamanyo_Plus_Sub, Pack_PrecioFijo_SumarPrecio, CodigoAsocPack, Prefijo_Texto_Oferta, CodigoAsocPerfilSuplementos, Dto1, Dto2, Dto3, Dto4, Dto5, AplicarDtosDelArticuloEn_Proporciones, AplicarDtosDelArticuloEn_Combinados, AplicarDtosDelArticuloEn_Fastfood, AplicarDtosDelArticuloEn_Tratamientos, Oferta2_Dep_Regalo, NO_VenderComoInvitacion, AplicarDtosDelArticuloEn_Fastfood1, AplicarDtosDelArticuloEn_Tratamientos1, Oferta2_TipoPrecio_Primeras, RegimenIvaForzado}
            rowTpv_ArticulosPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTpv_ArticulosPerfilRow)
            Return rowTpv_ArticulosPerfilRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCod_Articulo(ByVal Cod_Articulo As Decimal) As Tpv_ArticulosPerfilRow
            Return CType(Me.Rows.Find(New Object() {Cod_Articulo}),Tpv_ArticulosPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tpv_ArticulosPerfilDataTable = CType(MyBase.Clone,Tpv_ArticulosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tpv_ArticulosPerfilDataTable()
        End Function
        
    End Class
    
End Class
