Option Strict Off
Option Explicit On

Namespace DsComandasTableAdapters
    
    Partial Public Class Comandas_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Tipo As Integer,  _
                    ByVal Salon_Barra As Decimal,  _
                    ByVal Numero_Referencia As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Suplemento As Decimal,  _
                    ByVal Total_Sin_Dto_Linea As Decimal,  _
                    ByVal Dto1_Pct As Decimal,  _
                    ByVal Dto2_Pct As Decimal,  _
                    ByVal Dto1_Importe As Decimal,  _
                    ByVal Dto2_Importe As Decimal,  _
                    ByVal Dto1_De_Pct As Boolean,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal Departamento As Decimal,  _
                    ByVal Departamento_Principal As Decimal,  _
                    ByVal Descripcion_Modificada As Boolean,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Display As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Codigo_IVA As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Empleado As Decimal,  _
                    ByVal Hora As Date,  _
                    ByVal Invitacion As Boolean,  _
                    ByVal Linea_Apertura_Auto As Boolean,  _
                    ByVal Linea_Pax_Auto As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Hora_Feliz As Boolean,  _
                    ByVal Precio_Manual As Boolean,  _
                    ByVal Dto1_Manual As Boolean,  _
                    ByVal Dos_Por_Uno As Boolean,  _
                    ByVal Entrada As Boolean,  _
                    ByVal No_Imprimir_Ticket_Si_Valor_Cero As Boolean,  _
                    ByVal Precio_Modificable As Boolean,  _
                    ByVal Confir_Peso_Importe As Boolean,  _
                    ByVal No_Avisar_Si_Precio_O_Unid_Cero As Boolean,  _
                    ByVal Precio_Teorico_Venta As Decimal,  _
                    ByVal Precio_Sin_Invita As Decimal,  _
                    ByVal Suplemento_Sin_Invita As Decimal,  _
                    ByVal Dto1_Pct_Sin_Invita As Decimal,  _
                    ByVal Dto1_Importe_Sin_Invita As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal PLU_Aux_Combinado As Decimal,  _
                    ByVal Descripcion_Base As String,  _
                    ByVal Descripcion_Auxiliar As String,  _
                    ByVal Departamento_Aux_Combinado As Decimal,  _
                    ByVal Departamento_Principal_Aux_Combinado As Decimal,  _
                    ByVal Precio_Teor_Base_Comb As Decimal,  _
                    ByVal Precio_Teor_Aux_Comb As Decimal,  _
                    ByVal PMC_Base_Combinado As Decimal,  _
                    ByVal UPC_Base_Combinado As Decimal,  _
                    ByVal PMC_Aux_Combinado As Decimal,  _
                    ByVal UPC_Aux_Combinado As Decimal,  _
                    ByVal Numero_Proporcion As Decimal,  _
                    ByVal Uds_Proporcion As Decimal,  _
                    ByVal PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Tipo_Venta1 As Decimal,  _
                    ByVal Tipo_Venta2 As Decimal,  _
                    ByVal Tipo_Venta3 As Decimal,  _
                    ByVal Tipo_Agrupacion_General As Decimal,  _
                    ByVal Imp_Aux As String,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Uds_Impre_Cocina As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal Codigo_Desglose As Decimal,  _
                    ByVal Codigo_Desglose_Mitad2 As Decimal,  _
                    ByVal PLU_Mitad2 As Decimal,  _
                    ByVal Mitad_Base_Comun As Decimal,  _
                    ByVal Puntos_PLU As Decimal,  _
                    ByVal Puntos_Por_x_Importe As Decimal,  _
                    ByVal Puntos_Regalar_x_Puntos As Decimal,  _
                    ByVal Total_Puntos_Linea As Decimal,  _
                    ByVal Puntos_Regalo As Decimal,  _
                    ByVal Puntos_Regalo_Suplemento As Decimal,  _
                    ByVal Total_Puntos_Regalo As Decimal,  _
                    ByVal Listada_Slip As Boolean,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Creada_Handy As Boolean,  _
                    ByVal VieneDeLaDivision As Boolean,  _
                    ByVal VieneDeLaSeparacion As Boolean,  _
                    ByVal Rectificada As Boolean,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal Linea_Oferta As Decimal,  _
                    ByVal Tipo_Oferta_Tda As Decimal,  _
                    ByVal Tipo_Oferta_Tda_Aplicada As Decimal,  _
                    ByVal Tipo_Articulo_Oferta_Tda As Decimal,  _
                    ByVal Descrip_Oferta_Tda As String,  _
                    ByVal Precio_Sin_Oferta_Tda As Decimal,  _
                    ByVal Dto1_Pct_Sin_Oferta_Tda As Decimal,  _
                    ByVal Dto1_Importe_Sin_Oferta_Tda As Decimal,  _
                    ByVal Dto1_De_Pct_Sin_Oferta_Tda As Boolean,  _
                    ByVal PLU_Oferta As Decimal,  _
                    ByVal Encargo As Decimal,  _
                    ByVal Articulo_De_Peso As Boolean,  _
                    ByVal Tara As Decimal,  _
                    ByVal Tara_Predefinida As Boolean,  _
                    ByVal RelacionesPublicas As Decimal,  _
                    ByVal Consumicion As Boolean,  _
                    ByVal Tipo_Precio_Cons As Decimal,  _
                    ByVal Numero_Consumicion As Decimal,  _
                    ByVal Codigo_Guardarropa As Decimal,  _
                    ByVal Numero_Percha As Decimal,  _
                    ByVal Tipo_Bono As Decimal,  _
                    ByVal Numero_Bono As Decimal,  _
                    ByVal Numero_Elemento_Bono As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Tipo_Recarga As Decimal,  _
                    ByVal Recarga_HistTerm As Decimal,  _
                    ByVal Recarga_HistNum As Decimal,  _
                    ByVal TyC As Boolean,  _
                    ByVal TyCD1 As Decimal,  _
                    ByVal TyCNombre_D1 As String,  _
                    ByVal TyCDescripcion_D1 As String,  _
                    ByVal TyCD2 As Decimal,  _
                    ByVal TyCNombre_D2 As String,  _
                    ByVal TyCDescripcion_D2 As String,  _
                    ByVal TyCD3 As Decimal,  _
                    ByVal TyCNombre_D3 As String,  _
                    ByVal TyCDescripcion_D3 As String,  _
                    ByVal Rebajas As Boolean,  _
                    ByVal Temporada As String,  _
                    ByVal Temporada_Activa As String,  _
                    ByVal Balanza_Fichero As Boolean,  _
                    ByVal Obligatoriedad_Menu As Boolean,  _
                    ByVal Num_Transaccion_Balanza As String,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal GUID_Descuento() As Byte,  _
                    ByVal Terminal_Destino_Separacion As Decimal,  _
                    ByVal Motivo_Invitacion As String,  _
                    ByVal Linea_Aparcada As Boolean,  _
                    ByVal Es_Proporcion As Boolean,  _
                    ByVal TextoOfertaEnDescripcion As String,  _
                    ByVal Vending As Boolean,  _
                    ByVal Jalsavelnda As Boolean,  _
                    ByVal Peso_Aproximado As Boolean,  _
                    ByVal Weblink As Boolean,  _
                    ByVal Submesa As Integer,  _
                    ByVal EmpleadoQueEfectuaLaInvitacion As Decimal,  _
                    ByVal LinMenuSupSeparadosAuto As Boolean,  _
                    ByVal LoyaltyId As String,  _
                    ByVal RegimenIvaForzado As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Suplemento,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Total_Sin_Dto_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Dto1_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Dto2_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Dto1_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Dto2_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Dto1_De_Pct,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Total_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Departamento,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Departamento_Principal,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Descripcion_Modificada,Boolean)
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Display")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Descripcion_Display,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Descripcion_Cocina,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Codigo_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Hora,Date)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Invitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Linea_Apertura_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Linea_Pax_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Hora_Feliz,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Precio_Manual,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Dto1_Manual,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Dos_Por_Uno,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Entrada,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(No_Imprimir_Ticket_Si_Valor_Cero,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Precio_Modificable,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Confir_Peso_Importe,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(No_Avisar_Si_Precio_O_Unid_Cero,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Precio_Teorico_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Precio_Sin_Invita,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Suplemento_Sin_Invita,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Dto1_Pct_Sin_Invita,Decimal)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Dto1_Importe_Sin_Invita,Decimal)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(PLU_Aux_Combinado,Decimal)
            If (Descripcion_Base Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Base")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Descripcion_Base,String)
            End If
            If (Descripcion_Auxiliar Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Auxiliar")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Descripcion_Auxiliar,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Departamento_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Departamento_Principal_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Precio_Teor_Base_Comb,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Precio_Teor_Aux_Comb,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(PMC_Base_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(UPC_Base_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(PMC_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(UPC_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Numero_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Uds_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Tipo_Venta1,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Tipo_Venta2,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Tipo_Venta3,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Tipo_Agrupacion_General,Decimal)
            If (Imp_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Imp_Aux")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Imp_Aux,String)
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Nivel_Impresion,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Uds_Impre_Cocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Tipo_Desglose,Decimal)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Codigo_Desglose,Decimal)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Codigo_Desglose_Mitad2,Decimal)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(PLU_Mitad2,Decimal)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Mitad_Base_Comun,Decimal)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Puntos_PLU,Decimal)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Puntos_Por_x_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Puntos_Regalar_x_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Total_Puntos_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Puntos_Regalo_Suplemento,Decimal)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Total_Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Listada_Slip,Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Creada_Handy,Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(VieneDeLaDivision,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(VieneDeLaSeparacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Rectificada,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(Tipo_Vip,Decimal)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Linea_Oferta,Decimal)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(Tipo_Oferta_Tda,Decimal)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(Tipo_Oferta_Tda_Aplicada,Decimal)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(Tipo_Articulo_Oferta_Tda,Decimal)
            If (Descrip_Oferta_Tda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Oferta_Tda")
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Descrip_Oferta_Tda,String)
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Precio_Sin_Oferta_Tda,Decimal)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Dto1_Pct_Sin_Oferta_Tda,Decimal)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(Dto1_Importe_Sin_Oferta_Tda,Decimal)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(Dto1_De_Pct_Sin_Oferta_Tda,Boolean)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(PLU_Oferta,Decimal)
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(Encargo,Decimal)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(Articulo_De_Peso,Boolean)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(Tara,Decimal)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(Tara_Predefinida,Boolean)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(RelacionesPublicas,Decimal)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(Consumicion,Boolean)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(Tipo_Precio_Cons,Decimal)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(Numero_Consumicion,Decimal)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(Codigo_Guardarropa,Decimal)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(Numero_Percha,Decimal)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(Tipo_Bono,Decimal)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Numero_Bono,Decimal)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Numero_Elemento_Bono,Decimal)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Producto_Servicio,Decimal)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Tipo_Recarga,Decimal)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(Recarga_HistTerm,Decimal)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(Recarga_HistNum,Decimal)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(TyC,Boolean)
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(TyCD1,Decimal)
            If (TyCNombre_D1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TyCNombre_D1")
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(TyCNombre_D1,String)
            End If
            If (TyCDescripcion_D1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TyCDescripcion_D1")
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(TyCDescripcion_D1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(TyCD2,Decimal)
            If (TyCNombre_D2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TyCNombre_D2")
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(TyCNombre_D2,String)
            End If
            If (TyCDescripcion_D2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TyCDescripcion_D2")
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(TyCDescripcion_D2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(TyCD3,Decimal)
            If (TyCNombre_D3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TyCNombre_D3")
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(TyCNombre_D3,String)
            End If
            If (TyCDescripcion_D3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TyCDescripcion_D3")
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(TyCDescripcion_D3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(125).Value = CType(Rebajas,Boolean)
            If (Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada")
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(Temporada,String)
            End If
            If (Temporada_Activa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Activa")
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(Temporada_Activa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(128).Value = CType(Balanza_Fichero,Boolean)
            Me.Adapter.InsertCommand.Parameters(129).Value = CType(Obligatoriedad_Menu,Boolean)
            If (Num_Transaccion_Balanza Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Transaccion_Balanza")
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(Num_Transaccion_Balanza,String)
            End If
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(GUID_Item,Byte())
            End If
            If (GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Descuento")
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(GUID_Descuento,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(133).Value = CType(Terminal_Destino_Separacion,Decimal)
            If (Motivo_Invitacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Invitacion")
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(Motivo_Invitacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(135).Value = CType(Linea_Aparcada,Boolean)
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(Es_Proporcion,Boolean)
            If (TextoOfertaEnDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TextoOfertaEnDescripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(TextoOfertaEnDescripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(138).Value = CType(Vending,Boolean)
            Me.Adapter.InsertCommand.Parameters(139).Value = CType(Jalsavelnda,Boolean)
            Me.Adapter.InsertCommand.Parameters(140).Value = CType(Peso_Aproximado,Boolean)
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(Weblink,Boolean)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(Submesa,Integer)
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(EmpleadoQueEfectuaLaInvitacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(144).Value = CType(LinMenuSupSeparadosAuto,Boolean)
            If (LoyaltyId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyId")
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(LoyaltyId,String)
            End If
            Me.Adapter.InsertCommand.Parameters(146).Value = CType(RegimenIvaForzado,Integer)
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
