Option Strict Off
Option Explicit On

Namespace DsDocumentosTableAdapters
    
    Partial Public Class SubLineasVisualesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Total_Sin_Dto_Linea As Decimal, ByVal Dto1_Pct As Decimal, ByVal Dto2_Pct As Decimal, ByVal Dto1_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Con_Rec_Dto_Stock As Decimal, ByVal Total_Real_Linea As Decimal, ByVal IVA As Decimal, ByVal Base As Decimal, ByVal Importe_IVA As Decimal, ByVal IVA_Incluido As Boolean, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Empleado As Decimal, ByVal Turno As Decimal, ByVal Hora As Date, ByVal Invitacion As Boolean, ByVal Personal As Boolean, ByVal Linea_Pax_Auto As Boolean, ByVal Regalo As Boolean, ByVal Hora_Feliz As Boolean, ByVal Precio_Manual As Boolean, ByVal Dos_Por_Uno As Boolean, ByVal Entrada As Boolean, ByVal Imprimir_Linea As Boolean, ByVal Listar_Informes As Boolean, ByVal Listada_Slip As Boolean, ByVal Precio_Teorico_Venta As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Departamento_Principal_Aux_Combinado As Decimal, ByVal Precio_Base_Combinado As Decimal, ByVal Precio_Aux_Combinado As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal PMC_Base_Combinado As Decimal, ByVal UPC_Base_Combinado As Decimal, ByVal PMC_Aux_Combinado As Decimal, ByVal UPC_Aux_Combinado As Decimal, ByVal Num_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Mitad_Base_Comun As Decimal, ByVal Tipo_Venta1 As Decimal, ByVal Tipo_Venta2 As Decimal, ByVal Tipo_Venta3 As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Nivel_Impresion As Decimal, ByVal Puntos_PLU As Decimal, ByVal Puntos_Por_x_Importe As Decimal, ByVal Puntos_Regalar_x_Puntos As Decimal, ByVal Total_Puntos_Linea As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Puntos_Regalo_Suplemento As Decimal, ByVal Total_Puntos_Regalo As Decimal, ByVal Num_Albaran As Decimal, ByVal Terminal_Albaran As Decimal, ByVal Fecha_Albaran As Date, ByVal Tipo_Vip As Decimal, ByVal Servicio_Domicilio As Boolean, ByVal Oferta As Boolean, ByVal Descrip_Oferta_Tda As String, ByVal Articulo_De_Peso As Boolean, ByVal Tara As Decimal, ByVal Tara_Predefinida As Boolean, ByVal RelacionesPublicas As Decimal, ByVal Consumicion As Boolean, ByVal Numero_Consumicion As Decimal, ByVal Producto_Servicio As Decimal, ByVal Tipo_Bono As Decimal, ByVal Numero_Bono As Decimal, ByVal Tipo_Recarga As Decimal, ByVal Recarga_HistTerm As Decimal, ByVal Recarga_HistNum As Decimal, ByVal Rebajas As Boolean, ByVal Temporada As String, ByVal Temporada_Activa As String, ByVal TyC As Boolean, ByVal TyCD1 As Decimal, ByVal TyCD2 As Decimal, ByVal TyCD3 As Decimal, ByVal ConSuplementos As Boolean, ByVal Balanza_Fichero As Boolean, ByVal Num_Transaccion_Balanza As String, ByVal GUID_Descuento() As Byte, ByVal GUID_Item() As Byte, ByVal Motivo_Invitacion As String, ByVal Tipo_Opcion_Idioma As Decimal, ByVal Vending As Boolean, ByVal Jalsavelnda As Boolean, ByVal Peso_Aproximado As Boolean, ByVal Weblink As Boolean, ByVal EmpleadoQueEfectuaLaInvitacion As Decimal, ByVal Codigo_Iva As Decimal, ByVal LoyaltyId As String, ByVal ExencionIVA As Integer, ByVal RegimenIvaForzado As Integer, ByVal Serie_Albaran As String, ByVal Dto2_Importe As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Suplemento,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Total_Sin_Dto_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Dto1_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Dto2_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Dto1_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Total_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Total_Con_Rec_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Total_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Total_Real_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Importe_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Departamento,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Departamento_Principal,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Hora,Date)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Invitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Linea_Pax_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Hora_Feliz,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Precio_Manual,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Dos_Por_Uno,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Entrada,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Imprimir_Linea,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Listar_Informes,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Listada_Slip,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Precio_Teorico_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Tipo_De_Auxiliar,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(PLU_Aux_Combinado,Decimal)
            If (Descripcion_Base Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Base")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Descripcion_Base,String)
            End If
            If (Descripcion_Auxiliar Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Auxiliar")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Descripcion_Auxiliar,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Departamento_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Departamento_Principal_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Precio_Base_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Precio_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Total_Base_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Total_Base_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Total_Base_Comb_Real_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Total_Aux_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Total_Aux_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Total_Aux_Comb_Real_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(PMC_Base_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(UPC_Base_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(PMC_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(UPC_Aux_Combinado,Decimal)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Num_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Uds_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Tipo_Desglose,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Mitad_Base_Comun,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Tipo_Venta1,Decimal)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Tipo_Venta2,Decimal)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Tipo_Venta3,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Tipo_Agrupacion_General,Decimal)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Nivel_Impresion,Decimal)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Puntos_PLU,Decimal)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Puntos_Por_x_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Puntos_Regalar_x_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Total_Puntos_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Puntos_Regalo_Suplemento,Decimal)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Total_Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Num_Albaran,Decimal)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Terminal_Albaran,Decimal)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Fecha_Albaran,Date)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Tipo_Vip,Decimal)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Servicio_Domicilio,Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Oferta,Boolean)
            If (Descrip_Oferta_Tda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrip_Oferta_Tda")
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Descrip_Oferta_Tda,String)
            End If
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(Articulo_De_Peso,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Tara,Decimal)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Tara_Predefinida,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(RelacionesPublicas,Decimal)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Consumicion,Boolean)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(Numero_Consumicion,Decimal)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(Producto_Servicio,Decimal)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(Tipo_Bono,Decimal)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(Numero_Bono,Decimal)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Tipo_Recarga,Decimal)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Recarga_HistTerm,Decimal)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(Recarga_HistNum,Decimal)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(Rebajas,Boolean)
            If (Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada")
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(Temporada,String)
            End If
            If (Temporada_Activa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Activa")
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(Temporada_Activa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(TyC,Boolean)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(TyCD1,Decimal)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(TyCD2,Decimal)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(TyCD3,Decimal)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(ConSuplementos,Boolean)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(Balanza_Fichero,Boolean)
            If (Num_Transaccion_Balanza Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Transaccion_Balanza")
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(Num_Transaccion_Balanza,String)
            End If
            If (GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Descuento")
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(GUID_Descuento,Byte())
            End If
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(GUID_Item,Byte())
            End If
            If (Motivo_Invitacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Invitacion")
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(Motivo_Invitacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Tipo_Opcion_Idioma,Decimal)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Vending,Boolean)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Jalsavelnda,Boolean)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Peso_Aproximado,Boolean)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(Weblink,Boolean)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(EmpleadoQueEfectuaLaInvitacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(Codigo_Iva,Decimal)
            If (LoyaltyId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyId")
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(LoyaltyId,String)
            End If
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(ExencionIVA,Integer)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(RegimenIvaForzado,Integer)
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(Dto2_Importe,Decimal)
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
