Namespace DsArticulosPerfilesTableAdapters
    
    Partial Public Class Articulos_PerfilTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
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
                    ByVal Original_CodigoAsocSugerencias As Decimal,  _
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
                    ByVal Original_Prefijo_Texto_Oferta As String,  _
                    ByVal Original_Dto1 As Decimal,  _
                    ByVal Original_Dto2 As Decimal,  _
                    ByVal Original_Dto3 As Decimal,  _
                    ByVal Original_Dto4 As Decimal,  _
                    ByVal Original_AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal Original_AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal Original_Dto5 As Decimal,  _
                    ByVal Original_Oferta2_Dep_Regalo As Decimal,  _
                    ByVal Original_NO_VenderComoInvitacion As Boolean,  _
                    ByVal Original_Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal Original_Producto_Servicio As Decimal,  _
                    ByVal Original_RegimenIvaForzado As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Perfil,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Posicion_Pantalla,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Cod_Depto_Venta,Decimal)
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Abreviada")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion_Abreviada,String)
            End If
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Display")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Descripcion_Display,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Descripcion_Cocina,String)
            End If
            If (Original_Descripcion_Graf_Lin_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_1")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Descripcion_Graf_Lin_1,String)
            End If
            If (Original_Descripcion_Graf_Lin_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_2")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion_Graf_Lin_2,String)
            End If
            If (Original_Descripcion_Graf_Lin_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Graf_Lin_3")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Descripcion_Graf_Lin_3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Color_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Color_Letra,Integer)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Cod_Iva_Venta,Decimal)
            If (Original_Impresoras_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Impresoras_Aux")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Impresoras_Aux,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Vendible,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Descripcion_Libre,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Confimacion_Precio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Es_Peso,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Comisionable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Articulo_Dos_Por_Uno,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_No_Imprimir_Ticket_Si_Valor_Cero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_No_Avisar_Si_Precio_O_Unid_Cero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Avisar_Modif_Precio_Peso,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_PVP1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_PVP2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_PVP3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_PVP4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_PVP5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Comision1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Comision2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Comision3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Comision4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Comision5,Decimal)
            If (Original_Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_1")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Descripcion_Proporcion_1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Activar_Proporcion_2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Activar_Proporcion_3,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Activar_Proporcion_4,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Activar_Proporcion_5,Boolean)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Activar_Proporcion_6,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Activar_Proporcion_7,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Activar_Proporcion_8,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Activar_Proporcion_9,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Cantidad_Descontar_Proporcion_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Cantidad_Descontar_Proporcion_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Cantidad_Descontar_Proporcion_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Cantidad_Descontar_Proporcion_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Cantidad_Descontar_Proporcion_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Cantidad_Descontar_Proporcion_7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Cantidad_Descontar_Proporcion_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Cantidad_Descontar_Proporcion_9,Decimal)
            If (Original_Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_2")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Descripcion_Proporcion_2,String)
            End If
            If (Original_Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_3")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Descripcion_Proporcion_3,String)
            End If
            If (Original_Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_4")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Descripcion_Proporcion_4,String)
            End If
            If (Original_Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_5")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Descripcion_Proporcion_5,String)
            End If
            If (Original_Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_6")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Descripcion_Proporcion_6,String)
            End If
            If (Original_Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_7")
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Descripcion_Proporcion_7,String)
            End If
            If (Original_Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_8")
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Descripcion_Proporcion_8,String)
            End If
            If (Original_Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_9")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Descripcion_Proporcion_9,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_PVP1_Proporcion_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_PVP1_Proporcion_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_PVP1_Proporcion_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_PVP1_Proporcion_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_PVP1_Proporcion_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_PVP1_Proporcion_7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_PVP1_Proporcion_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_PVP1_Proporcion_9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_PVP2_Proporcion_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_PVP2_Proporcion_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_PVP2_Proporcion_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_PVP2_Proporcion_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_PVP2_Proporcion_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_PVP2_Proporcion_7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_PVP2_Proporcion_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_PVP2_Proporcion_9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_PVP3_Proporcion_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_PVP3_Proporcion_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_PVP3_Proporcion_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_PVP3_Proporcion_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_PVP3_Proporcion_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_PVP3_Proporcion_7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_PVP3_Proporcion_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_PVP3_Proporcion_9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_PVP4_Proporcion_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_PVP4_Proporcion_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_PVP4_Proporcion_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_PVP4_Proporcion_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_PVP4_Proporcion_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_PVP4_Proporcion_7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_PVP4_Proporcion_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_PVP4_Proporcion_9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_PVP5_Proporcion_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_PVP5_Proporcion_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_PVP5_Proporcion_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_PVP5_Proporcion_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_PVP5_Proporcion_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_PVP5_Proporcion_7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_PVP5_Proporcion_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_PVP5_Proporcion_9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_PLU_Descontar_Proporcion_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_PLU_Descontar_Proporcion_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_PLU_Descontar_Proporcion_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_PLU_Descontar_Proporcion_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_PLU_Descontar_Proporcion_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_PLU_Descontar_Proporcion_7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_PLU_Descontar_Proporcion_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_PLU_Descontar_Proporcion_9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Cod_Perfil_Comentario,Decimal)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Activar_Coment_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Combinable,Boolean)
            If (Original_Descripcion_Combinado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Combinado")
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Descripcion_Combinado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Precio_Base_Combinado_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Precio_Base_Combinado_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_Precio_Base_Combinado_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_Precio_Base_Combinado_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_Precio_Base_Combinado_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_Precio_Aux_Combinado_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_Precio_Aux_Combinado_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_Precio_Aux_Combinado_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_Precio_Aux_Combinado_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_Precio_Aux_Combinado_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_Activar_Siempre_Combinado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_Obligatoriedad_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_Tipo_Asociacion_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_Depto_Asoc_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_Maxipantalla_Asoc_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Articulo_Con_Puntos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_Puntos_Extras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_Puntos_Por_Cada_X_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_Puntos_Regalar_Y_Puntos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_Articulo_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_Puntos_Necesarios_Art_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Precio_Modificable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_SDO_Aplicar_x_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_SDO_Depar_Aplicar,Decimal)
            If (Original_SDO_Desc_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SDO_Desc_Texto_Oferta")
            Else
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_SDO_Desc_Texto_Oferta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_SDO_Plu_Aplicar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_SDO_Por_Cada_Unidad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_SDO_Tipo_Aplicar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_SDO_Tipo_Precio_Aplicar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_Activar_Coste_Manual_En_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_Coste_Manual,Decimal)
            Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_Fecha_Inicial_Oferta,Date)
            Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_Fecha_Final_Oferta,Date)
            Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_Tipo_Oferta_Activa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_Oferta1_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_Oferta1_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_Oferta2_Cada_x_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_Oferta2_x_Uds_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_Oferta2_Plu_Regalo,Decimal)
            If (Original_Oferta2_Descrip_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Oferta2_Descrip_Regalo")
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_Oferta2_Descrip_Regalo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_Oferta3_Primeras_x_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_Oferta3_TipoPrecio_Primeras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_Oferta3_Precio_Primeras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_Oferta3_Siguientes_x_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_Oferta3_Precio_Siguientes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_Oferta4_Cada_x_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_Oferta4_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_ArticuloModificado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_Tara,Decimal)
            Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_Aplicar_Precio_PorTyc,Boolean)
            Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_Articulo_ConRebajas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_Articulo_Visible_EnTpv,Boolean)
            Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_Dto_Rebajas_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Original_Dto_Rebajas_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_Dto_Rebajas_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Original_Precio_Rebajas_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_Precio_Rebajas_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Original_Precio_Rebajas_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_CodigoAsocSugerencias,Decimal)
            Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Original_Oferta5_Desde_x_Uds_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_Oferta5_Hasta_x_Uds_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Original_Oferta5_Precio_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_Oferta5_Descuento_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Original_Oferta5_Desde_x_Uds_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Original_Oferta5_Hasta_x_Uds_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Original_Oferta5_Precio_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Original_Oferta5_Descuento_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Original_Oferta5_Desde_x_Uds_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Original_Oferta5_Hasta_x_Uds_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Original_Oferta5_Precio_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Original_Oferta5_Descuento_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Original_Oferta5_Desde_x_Uds_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Original_Oferta5_Hasta_x_Uds_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Original_Oferta5_Precio_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Original_Oferta5_Descuento_4,Decimal)
            If (Original_Prefijo_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Prefijo_Texto_Oferta")
            Else
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Original_Prefijo_Texto_Oferta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Original_Dto3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Original_Dto4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Original_AplicarDtosDelArticuloEn_Proporciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Original_AplicarDtosDelArticuloEn_Combinados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Original_Dto5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Original_Oferta2_Dep_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Original_NO_VenderComoInvitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(199).Value = CType(Original_Oferta2_TipoPrecio_Primeras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Original_Producto_Servicio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(201).Value = CType(Original_RegimenIvaForzado,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
