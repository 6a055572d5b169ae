Namespace DsArticulosPerfilesTableAdapters
    
    Partial Public Class Articulos_PerfilTableAdapter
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
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Perfil, Linea, Cod_Articulo, Posicion_Pantalla, Descripcio"& _ 
                "n, Cod_Depto_Venta, Ruta_Grafico, Descripcion_Abreviada, Descripcion_Ticket, Desc"& _ 
                "ripcion_Display, Descripcion_Cocina, Descripcion_Graf_Lin_1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Descri"& _ 
                "pcion_Graf_Lin_2, Descripcion_Graf_Lin_3, Color_Fondo, Color_Letra, Cod_Iva_Venta"& _ 
                ", Impresoras_Aux, Vendible, Descripcion_Libre, Confimacion_Precio, Es_Peso, Comis"& _ 
                "ionable, Articulo_Dos_Por_Uno, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         No_Imprimir_Ticket_Si_Valor_Cero, No_Avisar_"& _ 
                "Si_Precio_O_Unid_Cero, Avisar_Modif_Precio_Peso, PVP1, PVP2, PVP3, PVP4, PVP5, Co"& _ 
                "mision1, Comision2, Comision3, Comision4, Comision5, Descripcion_Proporcion_1, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Activar_Proporcion_2, Activar_Proporcion_3, Activar_Proporcion_4, "& _ 
                "Activar_Proporcion_5, Activar_Proporcion_6, Activar_Proporcion_7, Activar_Proporc"& _ 
                "ion_8, Activar_Proporcion_9, Cantidad_Descontar_Proporcion_2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Cantidad_Descontar_Proporcion_3, Cantidad_Descontar_Proporcion_4, Cantidad_Descon"& _ 
                "tar_Proporcion_5, Cantidad_Descontar_Proporcion_6, Cantidad_Descontar_Proporcion_"& _ 
                "7, Cantidad_Descontar_Proporcion_8, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Cantidad_Descontar_Proporci"& _ 
                "on_9, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_"& _ 
                "4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion_2, "& _ 
                "PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_"& _ 
                "Proporcion_7, PVP1_Proporcion_8, PVP1_Proporcion_9, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PVP2_Propor"& _ 
                "cion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_"& _ 
                "6, PVP2_Proporcion_7, PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, P"& _ 
                "VP3_Proporcion_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PVP3_Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion"& _ 
                "_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, "& _ 
                "PVP4_Proporcion_4, PVP4_Proporcion_5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PVP4_Proporcion_6, PVP4_Proporcio"& _ 
                "n_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, "& _ 
                "PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                    PVP5_Proporcion_8, PVP5_Proporcion_9, PLU_Descontar_Proporcion_2, "& _ 
                "PLU_Descontar_Proporcion_3, PLU_Descontar_Proporcion_4, PLU_Descontar_Proporcion_"& _ 
                "5, PLU_Descontar_Proporcion_6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PLU_Descontar_Proporcion_7, PLU_Descontar_Proporc"& _ 
                "ion_8, PLU_Descontar_Proporcion_9, Cod_Perfil_Comentario, Activar_Coment_Auto, Co"& _ 
                "mbinable, Descripcion_Combinado, Precio_Base_Combinado_1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Precio_B"& _ 
                "ase_Combinado_2, Precio_Base_Combinado_3, Precio_Base_Combinado_4, Precio_Base_Co"& _ 
                "mbinado_5, Precio_Aux_Combinado_1, Precio_Aux_Combinado_2, Precio_Aux_Combinado_3"& _ 
                ", Precio_Aux_Combinado_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Precio_Aux_Combinado_5, Activar_Siempre_Combinad"& _ 
                "o, Obligatoriedad_Combinado, Tipo_Asociacion_Combinado, Depto_Asoc_Combinado, Max"& _ 
                "ipantalla_Asoc_Combinado, Articulo_Con_Puntos, Puntos_Extras, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Puntos_Por"& _ 
                "_Cada_X_Importe, Puntos_Regalar_Y_Puntos, Articulo_Regalo, Puntos_Necesarios_Art_"& _ 
                "Regalo, Precio_Modificable, SDO_Aplicar_x_Unidades, SDO_Depar_Aplicar, SDO_Desc_T"& _ 
                "exto_Oferta, SDO_Plu_Aplicar, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SDO_Por_Cada_Unidad, SDO_Tipo_Aplicar, SDO_Tip"& _ 
                "o_Precio_Aplicar, Activar_Coste_Manual_En_Ventas, Coste_Manual, Fecha_Inicial_Ofe"& _ 
                "rta, Fecha_Final_Oferta, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Oferta2"& _ 
                "_Cada_x_Uds, Oferta2_x_Uds_Regalo, Oferta2_Plu_Regalo, Oferta2_Descrip_Regalo, Of"& _ 
                "erta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, Oferta3_Precio_Primeras, Ofert"& _ 
                "a3_Siguientes_x_Uds, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Oferta3_Precio_Siguientes, Oferta4_Cada_x_"& _ 
                "Uds, Oferta4_Precio, ArticuloModificado, Tara, Aplicar_Precio_PorTyc, Articulo_Co"& _ 
                "nRebajas, Articulo_Visible_EnTpv, Dto_Rebajas_1, Dto_Rebajas_2, Dto_Rebajas_3, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Precio_Rebajas_1, Precio_Rebajas_2, Precio_Rebajas_3, CodigoAsocSugerencia"& _ 
                "s, Oferta5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, Oferta5_Precio_1, Oferta5_Descue"& _ 
                "nto_1, Oferta5_Desde_x_Uds_2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Oferta5_Hasta_x_Uds_2, Oferta5_Precio_2, Ofe"& _ 
                "rta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x_Uds_3, Oferta5_Precio_3,"& _ 
                " Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, Oferta5_Hasta_x_Uds_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            Oferta5_Precio_4, Oferta5_Descuento_4, Prefijo_Texto_Oferta, Dto1, Dto2,"& _ 
                " Dto3, Dto4, AplicarDtosDelArticuloEn_Proporciones, AplicarDtosDelArticuloEn_Comb"& _ 
                "inados, Dto5, Oferta2_Dep_Regalo, NO_VenderComoInvitacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Ofert"& _ 
                "a2_TipoPrecio_Primeras, Producto_Servicio, RegimenIvaForzado"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Articulos"& _ 
                "_Perfil"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulosPerfiles.Articulos_PerfilDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulosPerfiles.Articulos_PerfilDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulosPerfiles.Articulos_PerfilDataTable = New DsArticulosPerfiles.Articulos_PerfilDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulosPerfiles.Articulos_PerfilDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulosPerfiles) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_Perfil")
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
