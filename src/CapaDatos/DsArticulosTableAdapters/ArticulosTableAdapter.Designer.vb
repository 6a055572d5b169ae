Namespace DsArticulosTableAdapters
    
    Partial Public Class ArticulosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, CodFamilia, CodSubfamilia, Es_Inventariable, C"& _ 
                "od_IVA_Compra, Uds_Iniciales, Importe_Inicial, Uds_Compra, Importe_Compra, PMC, "& _ 
                "UPC, Proveedor_Por_Defecto, Tipo_Envase_Unidad, Uds_Por_Caja, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Precio_Por_Caja, Emitir_Etiqueta, Descrip_Etiqueta_1, Descrip_Etiqueta_2, Des"& _ 
                "crip_Etiqueta_3, Proporcion_Ud_Superior, Precio_Venta_Ud_Superior, Es_Escandalla"& _ 
                "do, Es_Autoescandallado, Uds_Escandalladas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       Total_Escandallo_A_PMC, Total_Escandallo_A_UPC, Cambiar_PVP_Ent"& _ 
                "rar_AlbaC, Por_Increm_Precio_1, Por_Increm_Precio_2, Por_Increm_Precio_3, Por_In"& _ 
                "crem_Precio_4, Por_Increm_Precio_5, Tipo_Redondeo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                    Multiplo_Redondeo, No_Dto_Compra_Calculo_Coste, Cambiar_Prec"& _ 
                "io_Si_Result_Mayor_Actual, Es_Coeficientes, Cod_Depto_Venta, Ruta_Grafico, Descri"& _ 
                "pcion_Abreviada, Descripcion_Ticket, Descripcion_Display, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                   Descripcion_Cocina, Descripcion_Graf_Lin_1, Descripcion_Graf_L"& _ 
                "in_2, Descripcion_Graf_Lin_3, Color_Fondo, Color_Letra, Codigo_IVA_Venta, Impreso"& _ 
                "ra_Aux, Es_Vendible, Es_Descripcion_Libre, Es_Confirmacion_Precio, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                    Es_Peso, Es_Comisionable, Es_Articulo_Dos_Por_Uno, Es_No_Impri"& _ 
                "mir_Ticket_Si_Cero, Es_No_Avisar_Si_Precio_O_Uds_Cero, Es_Avisar_Modific_Precio_P"& _ 
                "eso, PVP1, PVP2, PVP3, PVP4, PVP5, Por_Comision1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            Por_Comision2, Por_Comision3, Por_Comision4, Por_Comision5, Descrip"& _ 
                "cion_Proporcion_1, Es_Activar_Proporcion_2, Es_Activar_Proporcion_3, Es_Activar_"& _ 
                "Proporcion_4, Es_Activar_Proporcion_5, Es_Activar_Proporcion_6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  Es_Activar_Proporcion_7, Es_Activar_Proporcion_8, Es_Activar_Pro"& _ 
                "porcion_9, Cantidad_Descontar_Proporcion_2, Cantidad_Descontar_Proporcion_3, Can"& _ 
                "tidad_Descontar_Proporcion_4, Cantidad_Descontar_Proporcion_5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                    Cantidad_Descontar_Proporcion_6, Cantidad_Descontar_Proporcion_7"& _ 
                ", Cantidad_Descontar_Proporcion_8, Cantidad_Descontar_Proporcion_9, Descripcion_"& _ 
                "Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_P"& _ 
                "roporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion"& _ 
                "_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  PVP1_Proporcion_6, PVP1_Proporcion_7, PVP1_Proporcion_8, PVP1_Prop"& _ 
                "orcion_9, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcio"& _ 
                "n_5, PVP2_Proporcion_6, PVP2_Proporcion_7, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_"& _ 
                "Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion_7, PVP3_Prop"& _ 
                "orcion_8, PVP3_Proporcion_9, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "PVP4_Proporcion_2, PVP4_Proporcion_3, PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_"& _ 
                "Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Prop"& _ 
                "orcion_2, PVP5_Proporcion_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_"& _ 
                "Proporcion_8, PVP5_Proporcion_9, PLU_Descontar_Proporcion_2, PLU_Descontar_Propo"& _ 
                "rcion_3, PLU_Descontar_Proporcion_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "PLU_Descontar_Proporcion_5, PLU_Descontar_Proporcion_6, PLU_Descontar_Proporcion_"& _ 
                "7, PLU_Descontar_Proporcion_8, PLU_Descontar_Proporcion_9, Codigo_Perfil_Coment"& _ 
                "ario, Es_Combinable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Precio_Base_Combinado_1, Precio_Base_Combinado_2, Precio_Base_Combinado_3, Precio"& _ 
                "_Base_Combinado_4, Precio_Base_Combinado_5, Precio_Aux_Combinado_1, Precio_Aux_C"& _ 
                "ombinado_2, Precio_Aux_Combinado_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Precio_Aux_Combinado_4, Precio_Aux_Combinado_5, Es_Activar_Siempre_Combinado, Obl"& _ 
                "igatoriedad_Combinado, Tipo_Asociacion_Combinado, Codigo_Depto_Asoc_Combinado, Co"& _ 
                "digo_Maxipantalla_Asoc_Combinado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Es_Articulo_Con_Puntos, Puntos_Extra, Puntos_Por_Cada_X_Importe, Puntos_Regalar_Y"& _ 
                "_Puntos, Es_Articulo_Regalo, Puntos_Necesarios_Articulo_Regalo, Es_Modificado_Eti"& _ 
                "quetas, Es_PlatoDeMenu, CodigoAsocMenu, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "CodigoAsocFastFood, Descripcion_Combinado, UltimaFechaUPC, ActivarComentAuto, Pre"& _ 
                "cio_Modificable, SDO_Por_Cada_Unidad, SDO_Aplicar_x_Unidades, SDO_Tipo_Aplicar, S"& _ 
                "DO_Plu_Aplicar, SDO_Depar_Aplicar, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "SDO_Tipo_Precio_Aplicar, SDO_Desc_Texto_Oferta, Tipo_Escandallo, Articulo_Trazabi"& _ 
                "lidad, Perfil_Trazabilidad, Bloqueo_Compras, Bloqueo_Ventas, Codigo_Marca, Codigo"& _ 
                "_TipoArticulo, Motivo_Bloqueo_Compras, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Motivo_Bloqueo_Ventas, Observaciones_Factur, Es_Articulo_Vendible_Gestion, Es_Art"& _ 
                "iculo_Vendible_TPV, PuntoVerde_Importe, PuntoVerde_IncluirEnElPrecio, PuntoVerde_"& _ 
                "Por_Importe_Porcentaje, PuntoVerde_Porcentaje, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Activar_Coste_Manual_En_Ventas, Coste_Manual, Fecha_Inicial_Oferta, Fecha_Final_O"& _ 
                "ferta, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, Oferta2_Cada_x_Uds, Ofer"& _ 
                "ta2_x_Uds_Regalo, Oferta2_Plu_Regalo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Oferta2_Descrip_Regalo, Oferta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, Ofer"& _ 
                "ta3_Precio_Primeras, Oferta3_Siguientes_x_Uds, Oferta3_Precio_Siguientes, Oferta4"& _ 
                "_Cada_x_Uds, Oferta4_Precio, ArticuloModificado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Tara, Adulto_Menos, Articulo_Entrada, Tipo_Precio_Consumicion, Numero_Consumicion"& _ 
                "es_Entrada, Articulo_Apto_Menores, Articulo_Con_Num_Serie, Comentario_TipoEntrada"& _ 
                "1, Comentario_TipoEntrada2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Comentario_TipoEntrada3, Pedir_Relaciones_Publicas, Opcion_Impresion_Entradas, Di"& _ 
                "senyo_Entradas, Opcion_Impresion_Consumiciones, Disenyo_Consumiciones, Numero_Pre"& _ 
                "ndas, Es_Guardarropa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Num_Impresiones_Guardarropa, Codigo_ConfigGuardarropa, CodigoAsocBono, CodigoAsoc"& _ 
                "Tratamiento, Producto_Servicio, Articulo_ConRebajas, Articulo_TyC, Descrip_Etiqu"& _ 
                "eta_4, Descrip_Etiqueta_5, Descrip_Etiqueta_6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Dto_Rebajas_1, Dto_Rebajas_2, Dto_Rebajas_3, Precio_Rebajas_1, Precio_Rebajas_2, "& _ 
                "Precio_Rebajas_3, Sumar_Restar_AlFinal, Temporada, Aplicar_Precio_PorTyc, Activa"& _ 
                "r_DefinicionTyC_1, Activar_DefinicionTyC_2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Activar_DefinicionTyC_3, Nombre_DefinicionTyC_1, Nombre_DefinicionTyC_2, Nombre_D"& _ 
                "efinicionTyC_3, Control_Precios_Albaranes, Modelo, Libre1, Libre2, Libre3, Ofert"& _ 
                "a5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Oferta5_Precio_1, Oferta5_Descuento_1, Oferta5_Desde_x_Uds_2, Oferta5_Hasta_x_Uds"& _ 
                "_2, Oferta5_Precio_2, Oferta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x"& _ 
                "_Uds_3, Oferta5_Precio_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, Oferta5_Hasta_x_Uds_4, Oferta5_Precio"& _ 
                "_4, Oferta5_Descuento_4, CodigoAsocSugerencias, Articulo_Inactivo, Anyadir_Increm"& _ 
                "ento_IVA, Trazabilidad_en_TPV, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Coeficiente_PrePedidos, Tipo_Redondeo_PrePedidos, CodigoAsocPack, CodigoAsocPerfi"& _ 
                "lSuplementos, Prefijo_Texto_Oferta, Articulo_Web, ArticuloDestacable_Web, Perfil"& _ 
                "Comentarios_Jalsavelnda, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "PerfilSuplementos_Jalsavelnda, Articulo_Con_Alergias, Dto1, Dto2, Dto3, Dto4, Dto"& _ 
                "5, AplicarDtosDelArticuloEn_Proporciones, AplicarDtosDelArticuloEn_Combinados, Ap"& _ 
                "licarDtosDelArticuloEn_Tyc, Cuenta_PGC_Ventas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Cuenta_PGC_Compras, Es_Modificado_Etiquetas_PrecioDto_1, Es_Modificado_Etiquetas_"& _ 
                "PrecioDto_2, Es_Modificado_Etiquetas_PrecioDto_3, Es_Modificado_Etiquetas_PrecioD"& _ 
                "to_4, Es_Modificado_Etiquetas_PrecioDto_5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Producto_Outlet, KeyWords, DescAmpliada_Etiquetas, Oferta2_Dep_Regalo, Descripcio"& _ 
                "n_Ampliada, Descripcion_Adicional, PerfilComentarios_SyleNex, RutaGrafico_Cu"& _ 
                "stomerFood, ForzarComentarioLibre_SyleNex,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" "& _ 
                "                         NO_VenderComoInvitacion, Oferta2_TipoPrecio_Primeras, RegimenIva"& _ 
                "Forzado, FechaUltimaModificacion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Articulos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulos.ArticulosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulos.ArticulosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulos.ArticulosDataTable = New DsArticulos.ArticulosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulos.ArticulosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulos) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos")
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
