Option Strict Off
Option Explicit On

Namespace DsDocumentosTableAdapters
    
    Partial Public Class SubLineasVisualesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Serie As String,  _
                    ByVal Numero As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Suplemento As Decimal,  _
                    ByVal Total_Sin_Dto_Linea As Decimal,  _
                    ByVal Dto1_Pct As Decimal,  _
                    ByVal Dto2_Pct As Decimal,  _
                    ByVal Dto1_Importe As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal Total_Con_Rec_Dto As Decimal,  _
                    ByVal Total_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Total_Real_Linea As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Base As Decimal,  _
                    ByVal Importe_IVA As Decimal,  _
                    ByVal IVA_Incluido As Boolean,  _
                    ByVal Departamento As Decimal,  _
                    ByVal Departamento_Principal As Decimal,  _
                    ByVal Empleado As Decimal,  _
                    ByVal Turno As Decimal,  _
                    ByVal Hora As Date,  _
                    ByVal Invitacion As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Linea_Pax_Auto As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Hora_Feliz As Boolean,  _
                    ByVal Precio_Manual As Boolean,  _
                    ByVal Dos_Por_Uno As Boolean,  _
                    ByVal Entrada As Boolean,  _
                    ByVal Imprimir_Linea As Boolean,  _
                    ByVal Listar_Informes As Boolean,  _
                    ByVal Listada_Slip As Boolean,  _
                    ByVal Precio_Teorico_Venta As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal Tipo_De_Auxiliar As Decimal,  _
                    ByVal PLU_Aux_Combinado As Decimal,  _
                    ByVal Descripcion_Base As String,  _
                    ByVal Descripcion_Auxiliar As String,  _
                    ByVal Departamento_Aux_Combinado As Decimal,  _
                    ByVal Departamento_Principal_Aux_Combinado As Decimal,  _
                    ByVal Precio_Base_Combinado As Decimal,  _
                    ByVal Precio_Aux_Combinado As Decimal,  _
                    ByVal Total_Base_Comb_Con_Rec_Dto As Decimal,  _
                    ByVal Total_Base_Comb_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Total_Base_Comb_Real_Linea As Decimal,  _
                    ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal,  _
                    ByVal Total_Aux_Comb_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Total_Aux_Comb_Real_Linea As Decimal,  _
                    ByVal PMC_Base_Combinado As Decimal,  _
                    ByVal UPC_Base_Combinado As Decimal,  _
                    ByVal PMC_Aux_Combinado As Decimal,  _
                    ByVal UPC_Aux_Combinado As Decimal,  _
                    ByVal Num_Proporcion As Decimal,  _
                    ByVal Uds_Proporcion As Decimal,  _
                    ByVal PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal Mitad_Base_Comun As Decimal,  _
                    ByVal Tipo_Venta1 As Decimal,  _
                    ByVal Tipo_Venta2 As Decimal,  _
                    ByVal Tipo_Venta3 As Decimal,  _
                    ByVal Tipo_Agrupacion_General As Decimal,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Puntos_PLU As Decimal,  _
                    ByVal Puntos_Por_x_Importe As Decimal,  _
                    ByVal Puntos_Regalar_x_Puntos As Decimal,  _
                    ByVal Total_Puntos_Linea As Decimal,  _
                    ByVal Puntos_Regalo As Decimal,  _
                    ByVal Puntos_Regalo_Suplemento As Decimal,  _
                    ByVal Total_Puntos_Regalo As Decimal,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Terminal_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal Servicio_Domicilio As Boolean,  _
                    ByVal Oferta As Boolean,  _
                    ByVal Descrip_Oferta_Tda As String,  _
                    ByVal Articulo_De_Peso As Boolean,  _
                    ByVal Tara As Decimal,  _
                    ByVal Tara_Predefinida As Boolean,  _
                    ByVal RelacionesPublicas As Decimal,  _
                    ByVal Consumicion As Boolean,  _
                    ByVal Numero_Consumicion As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Tipo_Bono As Decimal,  _
                    ByVal Numero_Bono As Decimal,  _
                    ByVal Tipo_Recarga As Decimal,  _
                    ByVal Recarga_HistTerm As Decimal,  _
                    ByVal Recarga_HistNum As Decimal,  _
                    ByVal Rebajas As Boolean,  _
                    ByVal Temporada As String,  _
                    ByVal Temporada_Activa As String,  _
                    ByVal TyC As Boolean,  _
                    ByVal TyCD1 As Decimal,  _
                    ByVal TyCD2 As Decimal,  _
                    ByVal TyCD3 As Decimal,  _
                    ByVal ConSuplementos As Boolean,  _
                    ByVal Balanza_Fichero As Boolean,  _
                    ByVal Num_Transaccion_Balanza As String,  _
                    ByVal GUID_Descuento() As Byte,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal Motivo_Invitacion As String,  _
                    ByVal Tipo_Opcion_Idioma As Decimal,  _
                    ByVal Vending As Boolean,  _
                    ByVal Jalsavelnda As Boolean,  _
                    ByVal Peso_Aproximado As Boolean,  _
                    ByVal Weblink As Boolean,  _
                    ByVal EmpleadoQueEfectuaLaInvitacion As Decimal,  _
                    ByVal Codigo_Iva As Decimal,  _
                    ByVal LoyaltyId As String,  _
                    ByVal ExencionIVA As Integer,  _
                    ByVal RegimenIvaForzado As Integer,  _
                    ByVal Serie_Albaran As String,  _
                    ByVal Dto2_Importe As Decimal,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Numero As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Suplemento As Decimal,  _
                    ByVal Original_Total_Sin_Dto_Linea As Decimal,  _
                    ByVal Original_Dto1_Pct As Decimal,  _
                    ByVal Original_Dto2_Pct As Decimal,  _
                    ByVal Original_Dto1_Importe As Decimal,  _
                    ByVal Original_Total_Linea As Decimal,  _
                    ByVal Original_Total_Con_Rec_Dto As Decimal,  _
                    ByVal Original_Total_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Original_Total_Real_Linea As Decimal,  _
                    ByVal Original_IVA As Decimal,  _
                    ByVal Original_Base As Decimal,  _
                    ByVal Original_Importe_IVA As Decimal,  _
                    ByVal Original_IVA_Incluido As Boolean,  _
                    ByVal Original_Departamento As Decimal,  _
                    ByVal Original_Departamento_Principal As Decimal,  _
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_Turno As Decimal,  _
                    ByVal Original_Hora As Date,  _
                    ByVal Original_Invitacion As Boolean,  _
                    ByVal Original_Personal As Boolean,  _
                    ByVal Original_Linea_Pax_Auto As Boolean,  _
                    ByVal Original_Regalo As Boolean,  _
                    ByVal Original_Hora_Feliz As Boolean,  _
                    ByVal Original_Precio_Manual As Boolean,  _
                    ByVal Original_Dos_Por_Uno As Boolean,  _
                    ByVal Original_Entrada As Boolean,  _
                    ByVal Original_Imprimir_Linea As Boolean,  _
                    ByVal Original_Listar_Informes As Boolean,  _
                    ByVal Original_Listada_Slip As Boolean,  _
                    ByVal Original_Precio_Teorico_Venta As Decimal,  _
                    ByVal Original_PMC As Decimal,  _
                    ByVal Original_UPC As Decimal,  _
                    ByVal Original_Tipo_De_Auxiliar As Decimal,  _
                    ByVal Original_PLU_Aux_Combinado As Decimal,  _
                    ByVal Original_Descripcion_Base As String,  _
                    ByVal Original_Descripcion_Auxiliar As String,  _
                    ByVal Original_Departamento_Aux_Combinado As Decimal,  _
                    ByVal Original_Departamento_Principal_Aux_Combinado As Decimal,  _
                    ByVal Original_Precio_Base_Combinado As Decimal,  _
                    ByVal Original_Precio_Aux_Combinado As Decimal,  _
                    ByVal Original_Total_Base_Comb_Con_Rec_Dto As Decimal,  _
                    ByVal Original_Total_Base_Comb_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Original_Total_Base_Comb_Real_Linea As Decimal,  _
                    ByVal Original_Total_Aux_Comb_Con_Rec_Dto As Decimal,  _
                    ByVal Original_Total_Aux_Comb_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Original_Total_Aux_Comb_Real_Linea As Decimal,  _
                    ByVal Original_PMC_Base_Combinado As Decimal,  _
                    ByVal Original_UPC_Base_Combinado As Decimal,  _
                    ByVal Original_PMC_Aux_Combinado As Decimal,  _
                    ByVal Original_UPC_Aux_Combinado As Decimal,  _
                    ByVal Original_Num_Proporcion As Decimal,  _
                    ByVal Original_Uds_Proporcion As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Original_Tipo_Desglose As Decimal,  _
                    ByVal Original_Mitad_Base_Comun As Decimal,  _
                    ByVal Original_Tipo_Venta1 As Decimal,  _
                    ByVal Original_Tipo_Venta2 As Decimal,  _
                    ByVal Original_Tipo_Venta3 As Decimal,  _
                    ByVal Original_Tipo_Agrupacion_General As Decimal,  _
                    ByVal Original_Nivel_Impresion As Decimal,  _
                    ByVal Original_Puntos_PLU As Decimal,  _
                    ByVal Original_Puntos_Por_x_Importe As Decimal,  _
                    ByVal Original_Puntos_Regalar_x_Puntos As Decimal,  _
                    ByVal Original_Total_Puntos_Linea As Decimal,  _
                    ByVal Original_Puntos_Regalo As Decimal,  _
                    ByVal Original_Puntos_Regalo_Suplemento As Decimal,  _
                    ByVal Original_Total_Puntos_Regalo As Decimal,  _
                    ByVal Original_Num_Albaran As Decimal,  _
                    ByVal Original_Terminal_Albaran As Decimal,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_Tipo_Vip As Decimal,  _
                    ByVal Original_Servicio_Domicilio As Boolean,  _
                    ByVal Original_Oferta As Boolean,  _
                    ByVal Original_Descrip_Oferta_Tda As String,  _
                    ByVal Original_Articulo_De_Peso As Boolean,  _
                    ByVal Original_Tara As Decimal,  _
                    ByVal Original_Tara_Predefinida As Boolean,  _
                    ByVal Original_RelacionesPublicas As Decimal,  _
                    ByVal Original_Consumicion As Boolean,  _
                    ByVal Original_Numero_Consumicion As Decimal,  _
                    ByVal Original_Producto_Servicio As Decimal,  _
                    ByVal Original_Tipo_Bono As Decimal,  _
                    ByVal Original_Numero_Bono As Decimal,  _
                    ByVal Original_Tipo_Recarga As Decimal,  _
                    ByVal Original_Recarga_HistTerm As Decimal,  _
                    ByVal Original_Recarga_HistNum As Decimal,  _
                    ByVal Original_Rebajas As Boolean,  _
                    ByVal Original_Temporada As String,  _
                    ByVal Original_Temporada_Activa As String,  _
                    ByVal Original_TyC As Boolean,  _
                    ByVal Original_TyCD1 As Decimal,  _
                    ByVal Original_TyCD2 As Decimal,  _
                    ByVal Original_TyCD3 As Decimal,  _
                    ByVal Original_ConSuplementos As Boolean,  _
                    ByVal Original_Balanza_Fichero As Boolean,  _
                    ByVal Original_Num_Transaccion_Balanza As String,  _
                    ByVal Original_GUID_Descuento() As Byte,  _
                    ByVal Original_GUID_Item() As Byte,  _
                    ByVal Original_Motivo_Invitacion As String,  _
                    ByVal Original_Tipo_Opcion_Idioma As Decimal,  _
                    ByVal Original_Vending As Boolean,  _
                    ByVal Original_Jalsavelnda As Boolean,  _
                    ByVal Original_Peso_Aproximado As Boolean,  _
                    ByVal Original_Weblink As Boolean,  _
                    ByVal Original_EmpleadoQueEfectuaLaInvitacion As Decimal,  _
                    ByVal Original_Codigo_Iva As Decimal,  _
                    ByVal Original_LoyaltyId As String,  _
                    ByVal Original_ExencionIVA As Integer,  _
                    ByVal Original_RegimenIvaForzado As Integer,  _
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Dto2_Importe As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Total_Sin_Dto_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Dto1_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Dto2_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Dto1_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Total_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Total_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Total_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Importe_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Departamento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Departamento_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Hora,Date)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Invitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Linea_Pax_Auto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Precio_Manual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Dos_Por_Uno,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Entrada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Imprimir_Linea,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Listar_Informes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Listada_Slip,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Precio_Teorico_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Tipo_De_Auxiliar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(PLU_Aux_Combinado,Decimal)
            If (Descripcion_Base Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Base")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Descripcion_Base,String)
            End If
            If (Descripcion_Auxiliar Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Auxiliar")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Descripcion_Auxiliar,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Departamento_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Departamento_Principal_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Precio_Base_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Precio_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Total_Base_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Total_Base_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Total_Base_Comb_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Total_Aux_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Total_Aux_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Total_Aux_Comb_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(PMC_Base_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(UPC_Base_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(PMC_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(UPC_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Num_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Uds_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Tipo_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Mitad_Base_Comun,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Tipo_Venta1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Tipo_Venta2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Tipo_Venta3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Tipo_Agrupacion_General,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Nivel_Impresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Puntos_PLU,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Puntos_Por_x_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Puntos_Regalar_x_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Total_Puntos_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Puntos_Regalo_Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Total_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Num_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Terminal_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Fecha_Albaran,Date)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Tipo_Vip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Servicio_Domicilio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Oferta,Boolean)
            If (Descrip_Oferta_Tda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Oferta_Tda")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Descrip_Oferta_Tda,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Articulo_De_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Tara,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Tara_Predefinida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(RelacionesPublicas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Consumicion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Numero_Consumicion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Producto_Servicio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Tipo_Bono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Numero_Bono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Tipo_Recarga,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Recarga_HistTerm,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Recarga_HistNum,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Rebajas,Boolean)
            If (Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Temporada,String)
            End If
            If (Temporada_Activa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Activa")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Temporada_Activa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(TyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(TyCD1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(TyCD2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(TyCD3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(ConSuplementos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Balanza_Fichero,Boolean)
            If (Num_Transaccion_Balanza Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Transaccion_Balanza")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Num_Transaccion_Balanza,String)
            End If
            If (GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Descuento")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(GUID_Descuento,Byte())
            End If
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(GUID_Item,Byte())
            End If
            If (Motivo_Invitacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Invitacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Motivo_Invitacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Tipo_Opcion_Idioma,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Vending,Boolean)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Jalsavelnda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Peso_Aproximado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Weblink,Boolean)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(EmpleadoQueEfectuaLaInvitacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Codigo_Iva,Decimal)
            If (LoyaltyId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyId")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(LoyaltyId,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(ExencionIVA,Integer)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(RegimenIvaForzado,Integer)
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Dto2_Importe,Decimal)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Total_Sin_Dto_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Dto1_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Dto2_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Dto1_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Total_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Total_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Total_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Importe_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Departamento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Departamento_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Hora,Date)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Invitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Linea_Pax_Auto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Precio_Manual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Dos_Por_Uno,Boolean)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Entrada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Imprimir_Linea,Boolean)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Listar_Informes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Listada_Slip,Boolean)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Precio_Teorico_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Tipo_De_Auxiliar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_PLU_Aux_Combinado,Decimal)
            If (Original_Descripcion_Base Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Base")
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Descripcion_Base,String)
            End If
            If (Original_Descripcion_Auxiliar Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Auxiliar")
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Descripcion_Auxiliar,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Departamento_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Departamento_Principal_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Precio_Base_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Precio_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Total_Base_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Total_Base_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Total_Base_Comb_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Total_Aux_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Total_Aux_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Total_Aux_Comb_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_PMC_Base_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_UPC_Base_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_PMC_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_UPC_Aux_Combinado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Num_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Uds_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Tipo_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Mitad_Base_Comun,Decimal)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Tipo_Venta1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Tipo_Venta2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Tipo_Venta3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Tipo_Agrupacion_General,Decimal)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Nivel_Impresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Puntos_PLU,Decimal)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Puntos_Por_x_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_Puntos_Regalar_x_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Total_Puntos_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Puntos_Regalo_Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Total_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Num_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Terminal_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Fecha_Albaran,Date)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Tipo_Vip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Servicio_Domicilio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Oferta,Boolean)
            If (Original_Descrip_Oferta_Tda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Oferta_Tda")
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Descrip_Oferta_Tda,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Articulo_De_Peso,Boolean)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Tara,Decimal)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Tara_Predefinida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_RelacionesPublicas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Consumicion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Numero_Consumicion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Producto_Servicio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Tipo_Bono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Numero_Bono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Tipo_Recarga,Decimal)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Recarga_HistTerm,Decimal)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Recarga_HistNum,Decimal)
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Rebajas,Boolean)
            If (Original_Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada")
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Temporada,String)
            End If
            If (Original_Temporada_Activa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Activa")
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Temporada_Activa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_TyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_TyCD1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_TyCD2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_TyCD3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_ConSuplementos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Balanza_Fichero,Boolean)
            If (Original_Num_Transaccion_Balanza Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Transaccion_Balanza")
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Num_Transaccion_Balanza,String)
            End If
            If (Original_GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Descuento")
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_GUID_Descuento,Byte())
            End If
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_GUID_Item,Byte())
            End If
            If (Original_Motivo_Invitacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Invitacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Motivo_Invitacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Tipo_Opcion_Idioma,Decimal)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Vending,Boolean)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Jalsavelnda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Peso_Aproximado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Weblink,Boolean)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_EmpleadoQueEfectuaLaInvitacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Codigo_Iva,Decimal)
            If (Original_LoyaltyId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyId")
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_LoyaltyId,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_ExencionIVA,Integer)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_RegimenIvaForzado,Integer)
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Dto2_Importe,Decimal)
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
