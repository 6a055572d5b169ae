Namespace DsArticulosPerfilesTableAdapters
    
    Partial Public Class Articulos_PerfilTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal CodigoAsocSugerencias As Decimal,  _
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
                    ByVal Prefijo_Texto_Oferta As String,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal Oferta2_Dep_Regalo As Decimal,  _
                    ByVal NO_VenderComoInvitacion As Boolean,  _
                    ByVal Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal RegimenIvaForzado As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Perfil,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Posicion_Pantalla,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cod_Depto_Venta,Decimal)
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Ruta_Grafico,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion_Abreviada,String)
            End If
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Display")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Descripcion_Display,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Descripcion_Cocina,String)
            End If
            If (Descripcion_Graf_Lin_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_1")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Descripcion_Graf_Lin_1,String)
            End If
            If (Descripcion_Graf_Lin_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_2")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion_Graf_Lin_2,String)
            End If
            If (Descripcion_Graf_Lin_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Graf_Lin_3")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Descripcion_Graf_Lin_3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Color_Fondo,Integer)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Color_Letra,Integer)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Cod_Iva_Venta,Decimal)
            If (Impresoras_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Impresoras_Aux")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Impresoras_Aux,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Vendible,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Descripcion_Libre,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Confimacion_Precio,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Es_Peso,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Comisionable,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Articulo_Dos_Por_Uno,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(No_Imprimir_Ticket_Si_Valor_Cero,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(No_Avisar_Si_Precio_O_Unid_Cero,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Avisar_Modif_Precio_Peso,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(PVP1,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(PVP2,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(PVP3,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(PVP4,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(PVP5,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Comision1,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Comision2,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Comision3,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Comision4,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Comision5,Decimal)
            If (Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_1")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Descripcion_Proporcion_1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Activar_Proporcion_2,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Activar_Proporcion_3,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Activar_Proporcion_4,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Activar_Proporcion_5,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Activar_Proporcion_6,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Activar_Proporcion_7,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Activar_Proporcion_8,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Activar_Proporcion_9,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Cantidad_Descontar_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Cantidad_Descontar_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Cantidad_Descontar_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Cantidad_Descontar_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Cantidad_Descontar_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Cantidad_Descontar_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Cantidad_Descontar_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Cantidad_Descontar_Proporcion_9,Decimal)
            If (Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_2")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Descripcion_Proporcion_2,String)
            End If
            If (Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_3")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Descripcion_Proporcion_3,String)
            End If
            If (Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_4")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Descripcion_Proporcion_4,String)
            End If
            If (Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_5")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Descripcion_Proporcion_5,String)
            End If
            If (Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_6")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Descripcion_Proporcion_6,String)
            End If
            If (Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_7")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Descripcion_Proporcion_7,String)
            End If
            If (Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_8")
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Descripcion_Proporcion_8,String)
            End If
            If (Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_9")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Descripcion_Proporcion_9,String)
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(PVP1_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(PVP1_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(PVP1_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(PVP1_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(PVP1_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(PVP1_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(PVP1_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(PVP1_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(PVP2_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(PVP2_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(PVP2_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(PVP2_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(PVP2_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(PVP2_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(PVP2_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(PVP2_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(PVP3_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(PVP3_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(PVP3_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(PVP3_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(PVP3_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(PVP3_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(PVP3_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(PVP3_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(PVP4_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(PVP4_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(PVP4_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(PVP4_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(PVP4_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(PVP4_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(PVP4_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(PVP4_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(PVP5_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(PVP5_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(PVP5_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(PVP5_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(PVP5_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(PVP5_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(PVP5_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(PVP5_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(PLU_Descontar_Proporcion_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(PLU_Descontar_Proporcion_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(PLU_Descontar_Proporcion_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(PLU_Descontar_Proporcion_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(PLU_Descontar_Proporcion_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(PLU_Descontar_Proporcion_7,Decimal)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(PLU_Descontar_Proporcion_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(PLU_Descontar_Proporcion_9,Decimal)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Cod_Perfil_Comentario,Decimal)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Activar_Coment_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Combinable,Boolean)
            If (Descripcion_Combinado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Combinado")
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(Descripcion_Combinado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(Precio_Base_Combinado_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(Precio_Base_Combinado_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(Precio_Base_Combinado_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(Precio_Base_Combinado_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(Precio_Base_Combinado_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(Precio_Aux_Combinado_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(Precio_Aux_Combinado_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(Precio_Aux_Combinado_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(Precio_Aux_Combinado_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(123).Value = CType(Precio_Aux_Combinado_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(124).Value = CType(Activar_Siempre_Combinado,Boolean)
            Me.Adapter.InsertCommand.Parameters(125).Value = CType(Obligatoriedad_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(126).Value = CType(Tipo_Asociacion_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(127).Value = CType(Depto_Asoc_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(128).Value = CType(Maxipantalla_Asoc_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(129).Value = CType(Articulo_Con_Puntos,Boolean)
            Me.Adapter.InsertCommand.Parameters(130).Value = CType(Puntos_Extras,Decimal)
            Me.Adapter.InsertCommand.Parameters(131).Value = CType(Puntos_Por_Cada_X_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(132).Value = CType(Puntos_Regalar_Y_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(133).Value = CType(Articulo_Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(134).Value = CType(Puntos_Necesarios_Art_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(135).Value = CType(Precio_Modificable,Boolean)
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(SDO_Aplicar_x_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(137).Value = CType(SDO_Depar_Aplicar,Decimal)
            If (SDO_Desc_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SDO_Desc_Texto_Oferta")
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(SDO_Desc_Texto_Oferta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(139).Value = CType(SDO_Plu_Aplicar,Decimal)
            Me.Adapter.InsertCommand.Parameters(140).Value = CType(SDO_Por_Cada_Unidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(SDO_Tipo_Aplicar,Decimal)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(SDO_Tipo_Precio_Aplicar,Decimal)
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(Activar_Coste_Manual_En_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(144).Value = CType(Coste_Manual,Decimal)
            Me.Adapter.InsertCommand.Parameters(145).Value = CType(Fecha_Inicial_Oferta,Date)
            Me.Adapter.InsertCommand.Parameters(146).Value = CType(Fecha_Final_Oferta,Date)
            Me.Adapter.InsertCommand.Parameters(147).Value = CType(Tipo_Oferta_Activa,Decimal)
            Me.Adapter.InsertCommand.Parameters(148).Value = CType(Oferta1_Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(149).Value = CType(Oferta1_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(150).Value = CType(Oferta2_Cada_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(151).Value = CType(Oferta2_x_Uds_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(152).Value = CType(Oferta2_Plu_Regalo,Decimal)
            If (Oferta2_Descrip_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Oferta2_Descrip_Regalo")
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(Oferta2_Descrip_Regalo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(154).Value = CType(Oferta3_Primeras_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(155).Value = CType(Oferta3_TipoPrecio_Primeras,Decimal)
            Me.Adapter.InsertCommand.Parameters(156).Value = CType(Oferta3_Precio_Primeras,Decimal)
            Me.Adapter.InsertCommand.Parameters(157).Value = CType(Oferta3_Siguientes_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(158).Value = CType(Oferta3_Precio_Siguientes,Decimal)
            Me.Adapter.InsertCommand.Parameters(159).Value = CType(Oferta4_Cada_x_Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(160).Value = CType(Oferta4_Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(161).Value = CType(ArticuloModificado,Boolean)
            Me.Adapter.InsertCommand.Parameters(162).Value = CType(Tara,Decimal)
            Me.Adapter.InsertCommand.Parameters(163).Value = CType(Aplicar_Precio_PorTyc,Boolean)
            Me.Adapter.InsertCommand.Parameters(164).Value = CType(Articulo_ConRebajas,Boolean)
            Me.Adapter.InsertCommand.Parameters(165).Value = CType(Articulo_Visible_EnTpv,Boolean)
            Me.Adapter.InsertCommand.Parameters(166).Value = CType(Dto_Rebajas_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(167).Value = CType(Dto_Rebajas_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(168).Value = CType(Dto_Rebajas_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(169).Value = CType(Precio_Rebajas_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(170).Value = CType(Precio_Rebajas_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(171).Value = CType(Precio_Rebajas_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(172).Value = CType(CodigoAsocSugerencias,Decimal)
            Me.Adapter.InsertCommand.Parameters(173).Value = CType(Oferta5_Desde_x_Uds_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(174).Value = CType(Oferta5_Hasta_x_Uds_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(175).Value = CType(Oferta5_Precio_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(176).Value = CType(Oferta5_Descuento_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(177).Value = CType(Oferta5_Desde_x_Uds_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(178).Value = CType(Oferta5_Hasta_x_Uds_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(179).Value = CType(Oferta5_Precio_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(180).Value = CType(Oferta5_Descuento_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(181).Value = CType(Oferta5_Desde_x_Uds_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(182).Value = CType(Oferta5_Hasta_x_Uds_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(183).Value = CType(Oferta5_Precio_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(184).Value = CType(Oferta5_Descuento_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(185).Value = CType(Oferta5_Desde_x_Uds_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(186).Value = CType(Oferta5_Hasta_x_Uds_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(187).Value = CType(Oferta5_Precio_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(188).Value = CType(Oferta5_Descuento_4,Decimal)
            If (Prefijo_Texto_Oferta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prefijo_Texto_Oferta")
            Else
                Me.Adapter.InsertCommand.Parameters(189).Value = CType(Prefijo_Texto_Oferta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(190).Value = CType(Dto1,Decimal)
            Me.Adapter.InsertCommand.Parameters(191).Value = CType(Dto2,Decimal)
            Me.Adapter.InsertCommand.Parameters(192).Value = CType(Dto3,Decimal)
            Me.Adapter.InsertCommand.Parameters(193).Value = CType(Dto4,Decimal)
            Me.Adapter.InsertCommand.Parameters(194).Value = CType(AplicarDtosDelArticuloEn_Proporciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(195).Value = CType(AplicarDtosDelArticuloEn_Combinados,Boolean)
            Me.Adapter.InsertCommand.Parameters(196).Value = CType(Dto5,Decimal)
            Me.Adapter.InsertCommand.Parameters(197).Value = CType(Oferta2_Dep_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(198).Value = CType(NO_VenderComoInvitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(199).Value = CType(Oferta2_TipoPrecio_Primeras,Decimal)
            Me.Adapter.InsertCommand.Parameters(200).Value = CType(Producto_Servicio,Decimal)
            Me.Adapter.InsertCommand.Parameters(201).Value = CType(RegimenIvaForzado,Integer)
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
