Option Strict Off
Option Explicit On

Namespace DsComandasTableAdapters
    
    Partial Public Class Comandas_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Turno As Decimal, ByVal Hora_Apertura As Date, ByVal Empleado_Apertura As Decimal, ByVal Empleado_Ultimo As Decimal, ByVal Repartidor As Decimal, ByVal Comensales As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Codigo_Cliente_SD As Decimal, ByVal Codigo_Cliente_Jalterix As Decimal, ByVal Nombre_Cliente As String, ByVal SubCliente As Decimal, ByVal Nombre_SubCliente As String, ByVal Codigo_Zona As Decimal, ByVal Codigo_Calle_Entrega As Decimal, ByVal Direccion_Entrega As String, ByVal Numero_Puerta_Entrega As String, ByVal Tel_Fijo_Cliente As String, ByVal Tel_Movil_Cliente As String, ByVal Mesa As Decimal, ByVal Referencia_Tickets_Aparcados As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Comentario_Ticket_Aparcado As String, ByVal Total_Lineas As Decimal, ByVal Recargo_Pct As Decimal, ByVal Recargo_Base As Decimal, ByVal Recargo_Total As Decimal, ByVal Recargo_De_Pct As Boolean, ByVal Dto_Pct As Decimal, ByVal Dto_Base As Decimal, ByVal Dto_Total As Decimal, ByVal Dto_De_Pct As Boolean, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Comanda As Decimal, ByVal Propina As Decimal, ByVal Total_Con_Propina As Decimal, ByVal IVA_Incluido As Boolean, ByVal Importe_Entregado As Decimal, ByVal Num_Comanda_Cocina As Decimal, ByVal Puntos_Obtenidos As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Total_Bultos As Decimal, ByVal Tipo_Slip As Decimal, ByVal Numero_Slip As Decimal, ByVal Terminal_Slip As Decimal, ByVal Numero_Saltos_Slip As Decimal, ByVal Comprobante_Emitido As Boolean, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Tipo_Vip As Decimal, ByVal Nota_Cabecera1 As String, ByVal Nota_Cabecera2 As String, ByVal Nota_Cabecera3 As String, ByVal Labware As Boolean, ByVal Codigo_Cliente_Pago As Decimal, ByVal Inet_Ticket As Decimal, ByVal Inet_Clave As String, ByVal Inet_Minutos As Decimal, ByVal GUID_Cabecera() As Byte, ByVal GUID_Descuento() As Byte, ByVal GUID_Recargo() As Byte, ByVal GUID_Localizador As String, ByVal Num_Impresiones As Integer, ByVal ImporteACobrarEnPuntos_SDO As Decimal, ByVal SuTurno As Decimal, ByVal Jalsavelnda As Boolean, ByVal Weblink As Integer, ByVal Inet_Usuario As String, ByVal QueHacerConDescuento As Decimal, ByVal Tipo_Precio_Comanda As Decimal, ByVal NumeroReferenciaAnulaciones As Decimal, ByVal Tipo_Comanda_Weblink As Integer, ByVal IdWeblink As Integer, ByVal IdMarketplace As String, ByVal Market As Integer, ByVal HoraPreparacion As Date, ByVal HoraEjecucion As Date, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal CIF_Cliente As String, ByVal Estado As Integer, ByVal TipoDocumento_Cliente As Decimal, ByVal Email_Cliente As String, ByVal CodigoInformativo As String, ByVal Provincia_Cliente As String, ByVal Pais_Cliente As String, ByVal PaisResidencia_Cliente As Integer, ByVal MarketName As String, ByVal Codigo_IVA1 As Decimal, ByVal Codigo_IVA2 As Decimal, ByVal Codigo_IVA3 As Decimal, ByVal Codigo_IVA4 As Decimal, ByVal Codigo_IVA5 As Decimal, ByVal ComandaFacturada_Weblink As Boolean, ByVal LoyaltyClientId As String, ByVal LoyaltyDiscountsIds As String, ByVal Nombre_Fiscal_Largo As String, ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Turno As Decimal, ByVal Original_Hora_Apertura As Date, ByVal Original_Empleado_Apertura As Decimal, ByVal Original_Empleado_Ultimo As Decimal, ByVal Original_Repartidor As Decimal, ByVal Original_Comensales As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Codigo_Cliente_SD As Decimal, ByVal Original_Codigo_Cliente_Jalterix As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_SubCliente As Decimal, ByVal Original_Nombre_SubCliente As String, ByVal Original_Codigo_Zona As Decimal, ByVal Original_Codigo_Calle_Entrega As Decimal, ByVal Original_Direccion_Entrega As String, ByVal Original_Numero_Puerta_Entrega As String, ByVal Original_Tel_Fijo_Cliente As String, ByVal Original_Tel_Movil_Cliente As String, ByVal Original_Mesa As Decimal, ByVal Original_Referencia_Tickets_Aparcados As Decimal, ByVal Original_Numero_Ticket_Aparcado As Decimal, ByVal Original_Taburete As Decimal, ByVal Original_Comentario_Ticket_Aparcado As String, ByVal Original_Total_Lineas As Decimal, ByVal Original_Recargo_Pct As Decimal, ByVal Original_Recargo_Base As Decimal, ByVal Original_Recargo_Total As Decimal, ByVal Original_Recargo_De_Pct As Boolean, ByVal Original_Dto_Pct As Decimal, ByVal Original_Dto_Base As Decimal, ByVal Original_Dto_Total As Decimal, ByVal Original_Dto_De_Pct As Boolean, ByVal Original_Base1 As Decimal, ByVal Original_Base2 As Decimal, ByVal Original_Base3 As Decimal, ByVal Original_Base4 As Decimal, ByVal Original_Base5 As Decimal, ByVal Original_IVA1 As Decimal, ByVal Original_IVA2 As Decimal, ByVal Original_IVA3 As Decimal, ByVal Original_IVA4 As Decimal, ByVal Original_IVA5 As Decimal, ByVal Original_Importe_IVA1 As Decimal, ByVal Original_Importe_IVA2 As Decimal, ByVal Original_Importe_IVA3 As Decimal, ByVal Original_Importe_IVA4 As Decimal, ByVal Original_Importe_IVA5 As Decimal, ByVal Original_Total_Comanda As Decimal, ByVal Original_Propina As Decimal, ByVal Original_Total_Con_Propina As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Importe_Entregado As Decimal, ByVal Original_Num_Comanda_Cocina As Decimal, ByVal Original_Puntos_Obtenidos As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Total_Bultos As Decimal, ByVal Original_Tipo_Slip As Decimal, ByVal Original_Numero_Slip As Decimal, ByVal Original_Terminal_Slip As Decimal, ByVal Original_Numero_Saltos_Slip As Decimal, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Nota_Cabecera1 As String, ByVal Original_Nota_Cabecera2 As String, ByVal Original_Nota_Cabecera3 As String, ByVal Original_Labware As Boolean, ByVal Original_Codigo_Cliente_Pago As Decimal, ByVal Original_Inet_Ticket As Decimal, ByVal Original_Inet_Clave As String, ByVal Original_Inet_Minutos As Decimal, ByVal Original_GUID_Cabecera() As Byte, ByVal Original_GUID_Descuento() As Byte, ByVal Original_GUID_Recargo() As Byte, ByVal Original_GUID_Localizador As String, ByVal Original_Num_Impresiones As Integer, ByVal Original_ImporteACobrarEnPuntos_SDO As Decimal, ByVal Original_SuTurno As Decimal, ByVal Original_Jalsavelnda As Boolean, ByVal Original_Weblink As Integer, ByVal Original_Inet_Usuario As String, ByVal Original_QueHacerConDescuento As Decimal, ByVal Original_Tipo_Precio_Comanda As Decimal, ByVal Original_NumeroReferenciaAnulaciones As Decimal, ByVal Original_Tipo_Comanda_Weblink As Integer, ByVal Original_IdWeblink As Integer, ByVal Original_IdMarketplace As String, ByVal Original_Market As Integer, ByVal Original_HoraPreparacion As Date, ByVal Original_HoraEjecucion As Date, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_CIF_Cliente As String, ByVal Original_Estado As Integer, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_Email_Cliente As String, ByVal Original_CodigoInformativo As String, ByVal Original_Provincia_Cliente As String, ByVal Original_Pais_Cliente As String, ByVal Original_PaisResidencia_Cliente As Integer, ByVal Original_MarketName As String, ByVal Original_Codigo_IVA1 As Decimal, ByVal Original_Codigo_IVA2 As Decimal, ByVal Original_Codigo_IVA3 As Decimal, ByVal Original_Codigo_IVA4 As Decimal, ByVal Original_Codigo_IVA5 As Decimal, ByVal Original_ComandaFacturada_Weblink As Boolean, ByVal Original_LoyaltyClientId As String, ByVal Original_LoyaltyDiscountsIds As String, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Hora_Apertura,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Empleado_Apertura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Empleado_Ultimo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Repartidor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Comensales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Codigo_Cliente_SD,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Codigo_Cliente_Jalterix,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SubCliente,Decimal)
            If (Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_SubCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Nombre_SubCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Codigo_Zona,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Codigo_Calle_Entrega,Decimal)
            If (Direccion_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Direccion_Entrega,String)
            End If
            If (Numero_Puerta_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Puerta_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Numero_Puerta_Entrega,String)
            End If
            If (Tel_Fijo_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Tel_Fijo_Cliente,String)
            End If
            If (Tel_Movil_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Tel_Movil_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Referencia_Tickets_Aparcados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Taburete,Decimal)
            If (Comentario_Ticket_Aparcado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Ticket_Aparcado")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Comentario_Ticket_Aparcado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Total_Lineas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Recargo_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Recargo_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Recargo_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Recargo_De_Pct,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Dto_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Dto_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Dto_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Dto_De_Pct,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Importe_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Importe_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Importe_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Importe_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Importe_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Total_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Total_Con_Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Importe_Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Num_Comanda_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Puntos_Obtenidos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Total_Bultos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Tipo_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Numero_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Terminal_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Numero_Saltos_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Tipo_Vip,Decimal)
            If (Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera1")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Nota_Cabecera1,String)
            End If
            If (Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera2")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Nota_Cabecera2,String)
            End If
            If (Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera3")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Nota_Cabecera3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Labware,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Codigo_Cliente_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Inet_Ticket,Decimal)
            If (Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Inet_Clave,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Inet_Minutos,Decimal)
            If (GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Cabecera")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(GUID_Cabecera,Byte())
            End If
            If (GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Descuento")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(GUID_Descuento,Byte())
            End If
            If (GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Recargo")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(GUID_Recargo,Byte())
            End If
            If (GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Localizador")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(GUID_Localizador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Num_Impresiones,Integer)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(ImporteACobrarEnPuntos_SDO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(SuTurno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Jalsavelnda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Weblink,Integer)
            If (Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Inet_Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(QueHacerConDescuento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Tipo_Precio_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(NumeroReferenciaAnulaciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Tipo_Comanda_Weblink,Integer)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(IdWeblink,Integer)
            If (IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdMarketplace")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(IdMarketplace,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Market,Integer)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(HoraPreparacion,Date)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(HoraEjecucion,Date)
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Poblacion_Cliente,String)
            End If
            If (CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(CIF_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Estado,Integer)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(TipoDocumento_Cliente,Decimal)
            If (Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Email_Cliente,String)
            End If
            If (CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoInformativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(CodigoInformativo,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Provincia_Cliente,String)
            End If
            If (Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pais_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Pais_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(PaisResidencia_Cliente,Integer)
            If (MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarketName")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(MarketName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Codigo_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Codigo_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Codigo_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Codigo_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Codigo_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(ComandaFacturada_Weblink,Boolean)
            If (LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyClientId")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(LoyaltyClientId,String)
            End If
            If (LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyDiscountsIds")
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(LoyaltyDiscountsIds,String)
            End If
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Hora_Apertura,Date)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Empleado_Apertura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Empleado_Ultimo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Repartidor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Comensales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Codigo_Cliente_SD,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Codigo_Cliente_Jalterix,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_SubCliente,Decimal)
            If (Original_Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_SubCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Nombre_SubCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Codigo_Zona,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Codigo_Calle_Entrega,Decimal)
            If (Original_Direccion_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Direccion_Entrega,String)
            End If
            If (Original_Numero_Puerta_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Puerta_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Numero_Puerta_Entrega,String)
            End If
            If (Original_Tel_Fijo_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Tel_Fijo_Cliente,String)
            End If
            If (Original_Tel_Movil_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Tel_Movil_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Referencia_Tickets_Aparcados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Taburete,Decimal)
            If (Original_Comentario_Ticket_Aparcado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Ticket_Aparcado")
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Comentario_Ticket_Aparcado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Total_Lineas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Recargo_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Recargo_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Recargo_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Recargo_De_Pct,Boolean)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Dto_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Dto_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Dto_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Dto_De_Pct,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Importe_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Importe_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Importe_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Importe_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Importe_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Total_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Total_Con_Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Importe_Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Num_Comanda_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Puntos_Obtenidos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Total_Bultos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Tipo_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Numero_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Terminal_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Numero_Saltos_Slip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Tipo_Vip,Decimal)
            If (Original_Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera1")
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Nota_Cabecera1,String)
            End If
            If (Original_Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera2")
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Nota_Cabecera2,String)
            End If
            If (Original_Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera3")
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Nota_Cabecera3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Labware,Boolean)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Codigo_Cliente_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Inet_Ticket,Decimal)
            If (Original_Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Inet_Clave,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Inet_Minutos,Decimal)
            If (Original_GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Cabecera")
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_GUID_Cabecera,Byte())
            End If
            If (Original_GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Descuento")
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_GUID_Descuento,Byte())
            End If
            If (Original_GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Recargo")
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_GUID_Recargo,Byte())
            End If
            If (Original_GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Localizador")
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_GUID_Localizador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Num_Impresiones,Integer)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_ImporteACobrarEnPuntos_SDO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_SuTurno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Jalsavelnda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Weblink,Integer)
            If (Original_Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Inet_Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_QueHacerConDescuento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Tipo_Precio_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_NumeroReferenciaAnulaciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Tipo_Comanda_Weblink,Integer)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_IdWeblink,Integer)
            If (Original_IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdMarketplace")
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_IdMarketplace,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Market,Integer)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_HoraPreparacion,Date)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_HoraEjecucion,Date)
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_CIF_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Estado,Integer)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Email_Cliente,String)
            End If
            If (Original_CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoInformativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_CodigoInformativo,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pais_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Pais_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_PaisResidencia_Cliente,Integer)
            If (Original_MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarketName")
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_MarketName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Codigo_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Codigo_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Codigo_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Codigo_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Codigo_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_ComandaFacturada_Weblink,Boolean)
            If (Original_LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyClientId")
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_LoyaltyClientId,String)
            End If
            If (Original_LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyDiscountsIds")
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_LoyaltyDiscountsIds,String)
            End If
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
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
