Option Strict Off
Option Explicit On

Namespace DsComandasTableAdapters
    
    Partial Public Class Comandas_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Turno As Decimal, ByVal Hora_Apertura As Date, ByVal Empleado_Apertura As Decimal, ByVal Empleado_Ultimo As Decimal, ByVal Repartidor As Decimal, ByVal Comensales As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Codigo_Cliente_SD As Decimal, ByVal Codigo_Cliente_Jalterix As Decimal, ByVal Nombre_Cliente As String, ByVal SubCliente As Decimal, ByVal Nombre_SubCliente As String, ByVal Codigo_Zona As Decimal, ByVal Codigo_Calle_Entrega As Decimal, ByVal Direccion_Entrega As String, ByVal Numero_Puerta_Entrega As String, ByVal Tel_Fijo_Cliente As String, ByVal Tel_Movil_Cliente As String, ByVal Mesa As Decimal, ByVal Referencia_Tickets_Aparcados As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Comentario_Ticket_Aparcado As String, ByVal Total_Lineas As Decimal, ByVal Recargo_Pct As Decimal, ByVal Recargo_Base As Decimal, ByVal Recargo_Total As Decimal, ByVal Recargo_De_Pct As Boolean, ByVal Dto_Pct As Decimal, ByVal Dto_Base As Decimal, ByVal Dto_Total As Decimal, ByVal Dto_De_Pct As Boolean, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Comanda As Decimal, ByVal Propina As Decimal, ByVal Total_Con_Propina As Decimal, ByVal IVA_Incluido As Boolean, ByVal Importe_Entregado As Decimal, ByVal Num_Comanda_Cocina As Decimal, ByVal Puntos_Obtenidos As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Total_Bultos As Decimal, ByVal Tipo_Slip As Decimal, ByVal Numero_Slip As Decimal, ByVal Terminal_Slip As Decimal, ByVal Numero_Saltos_Slip As Decimal, ByVal Comprobante_Emitido As Boolean, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Tipo_Vip As Decimal, ByVal Nota_Cabecera1 As String, ByVal Nota_Cabecera2 As String, ByVal Nota_Cabecera3 As String, ByVal Labware As Boolean, ByVal Codigo_Cliente_Pago As Decimal, ByVal Inet_Ticket As Decimal, ByVal Inet_Clave As String, ByVal Inet_Minutos As Decimal, ByVal GUID_Cabecera() As Byte, ByVal GUID_Descuento() As Byte, ByVal GUID_Recargo() As Byte, ByVal GUID_Localizador As String, ByVal Num_Impresiones As Integer, ByVal ImporteACobrarEnPuntos_SDO As Decimal, ByVal SuTurno As Decimal, ByVal Jalsavelnda As Boolean, ByVal Weblink As Integer, ByVal Inet_Usuario As String, ByVal QueHacerConDescuento As Decimal, ByVal Tipo_Precio_Comanda As Decimal, ByVal NumeroReferenciaAnulaciones As Decimal, ByVal Tipo_Comanda_Weblink As Integer, ByVal IdWeblink As Integer, ByVal IdMarketplace As String, ByVal Market As Integer, ByVal HoraPreparacion As Date, ByVal HoraEjecucion As Date, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal CIF_Cliente As String, ByVal Estado As Integer, ByVal TipoDocumento_Cliente As Decimal, ByVal Email_Cliente As String, ByVal CodigoInformativo As String, ByVal Provincia_Cliente As String, ByVal Pais_Cliente As String, ByVal PaisResidencia_Cliente As Integer, ByVal MarketName As String, ByVal Codigo_IVA1 As Decimal, ByVal Codigo_IVA2 As Decimal, ByVal Codigo_IVA3 As Decimal, ByVal Codigo_IVA4 As Decimal, ByVal Codigo_IVA5 As Decimal, ByVal ComandaFacturada_Weblink As Boolean, ByVal LoyaltyClientId As String, ByVal LoyaltyDiscountsIds As String, ByVal Nombre_Fiscal_Largo As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Hora_Apertura,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Empleado_Apertura,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Empleado_Ultimo,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Repartidor,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Comensales,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Codigo_Cliente_SD,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Codigo_Cliente_Jalterix,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(SubCliente,Decimal)
            If (Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_SubCliente")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Nombre_SubCliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Codigo_Zona,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Codigo_Calle_Entrega,Decimal)
            If (Direccion_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Entrega")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Direccion_Entrega,String)
            End If
            If (Numero_Puerta_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Puerta_Entrega")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Numero_Puerta_Entrega,String)
            End If
            If (Tel_Fijo_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Tel_Fijo_Cliente,String)
            End If
            If (Tel_Movil_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Tel_Movil_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Mesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Referencia_Tickets_Aparcados,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Taburete,Decimal)
            If (Comentario_Ticket_Aparcado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Ticket_Aparcado")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Comentario_Ticket_Aparcado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Total_Lineas,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Recargo_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Recargo_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Recargo_Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Recargo_De_Pct,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Dto_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Dto_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Dto_Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Dto_De_Pct,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Base1,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Base2,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Base3,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Base4,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Base5,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(IVA1,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(IVA2,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(IVA3,Decimal)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(IVA4,Decimal)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(IVA5,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Importe_IVA1,Decimal)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Importe_IVA2,Decimal)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Importe_IVA3,Decimal)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Importe_IVA4,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Importe_IVA5,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Total_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Propina,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Total_Con_Propina,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Importe_Entregado,Decimal)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Num_Comanda_Cocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Puntos_Obtenidos,Decimal)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Total_Bultos,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Tipo_Slip,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Numero_Slip,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Terminal_Slip,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Numero_Saltos_Slip,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Tipo_Vip,Decimal)
            If (Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera1")
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Nota_Cabecera1,String)
            End If
            If (Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera2")
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Nota_Cabecera2,String)
            End If
            If (Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera3")
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Nota_Cabecera3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Labware,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Codigo_Cliente_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Inet_Ticket,Decimal)
            If (Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Clave")
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Inet_Clave,String)
            End If
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Inet_Minutos,Decimal)
            If (GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Cabecera")
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(GUID_Cabecera,Byte())
            End If
            If (GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Descuento")
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(GUID_Descuento,Byte())
            End If
            If (GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Recargo")
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(GUID_Recargo,Byte())
            End If
            If (GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Localizador")
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(GUID_Localizador,String)
            End If
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Num_Impresiones,Integer)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(ImporteACobrarEnPuntos_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(SuTurno,Decimal)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(Jalsavelnda,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Weblink,Integer)
            If (Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Inet_Usuario,String)
            End If
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(QueHacerConDescuento,Decimal)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Tipo_Precio_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(NumeroReferenciaAnulaciones,Decimal)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(Tipo_Comanda_Weblink,Integer)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(IdWeblink,Integer)
            If (IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdMarketplace")
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(IdMarketplace,String)
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Market,Integer)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(HoraPreparacion,Date)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(HoraEjecucion,Date)
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(Poblacion_Cliente,String)
            End If
            If (CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CIF_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(CIF_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(Estado,Integer)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(TipoDocumento_Cliente,Decimal)
            If (Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(Email_Cliente,String)
            End If
            If (CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoInformativo")
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(CodigoInformativo,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(Provincia_Cliente,String)
            End If
            If (Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pais_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(Pais_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(PaisResidencia_Cliente,Integer)
            If (MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarketName")
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(MarketName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(Codigo_IVA1,Decimal)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(Codigo_IVA2,Decimal)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Codigo_IVA3,Decimal)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Codigo_IVA4,Decimal)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Codigo_IVA5,Decimal)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(ComandaFacturada_Weblink,Boolean)
            If (LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyClientId")
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(LoyaltyClientId,String)
            End If
            If (LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyDiscountsIds")
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(LoyaltyDiscountsIds,String)
            End If
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(Nombre_Fiscal_Largo,String)
            End If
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
