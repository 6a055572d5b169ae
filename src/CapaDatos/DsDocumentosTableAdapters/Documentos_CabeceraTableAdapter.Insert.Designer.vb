Namespace DsDocumentosTableAdapters
    
    Partial Public Class Documentos_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Numero As Decimal, ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Numero_Documento As String, ByVal Codigo_Cliente As Decimal, ByVal Codigo_Cliente_Jalterix As Decimal, ByVal Nombre_Cliente As String, ByVal Codigo_Calle_Cliente As Decimal, ByVal Direccion_Cliente As String, ByVal Numero_Puerta_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Codigo_Zona As Decimal, ByVal Tel_Fijo_Envio As String, ByVal Tel_Movil_Envio As String, ByVal CIF_Cliente As String, ByVal SubCliente As Decimal, ByVal Nombre_SubCliente As String, ByVal Total_Lineas As Decimal, ByVal Recargo_Pct As Decimal, ByVal Recargo_Base As Decimal, ByVal Recargo_Importe As Decimal, ByVal Dto_Pct As Decimal, ByVal Dto_Base As Decimal, ByVal Dto_Importe As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Documento As Decimal, ByVal Propina As Decimal, ByVal Total_Con_Propina As Decimal, ByVal IVA_Incluido As Boolean, ByVal Turno As Decimal, ByVal Hora_Apertura As Date, ByVal Hora_Cierre As Date, ByVal Empleado_Apertura As Decimal, ByVal Empleado_Cierre As Decimal, ByVal Origen_Comanda As Decimal, ByVal Repartidor As Decimal, ByVal Hora_Salida_Repartidor As Date, ByVal Hora_Llegada_Repartidor As Date, ByVal Num_Comanda_SD As Decimal, ByVal Num_Impresiones As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Comensales As Decimal, ByVal Num_Habitacion_Hotel As String, ByVal Importe_Entregado As Decimal, ByVal Cambio As Decimal, ByVal Pendiente As Boolean, ByVal Num_Comanda_Cocina As Decimal, ByVal Numero_Articulos As Decimal, ByVal Total_Puntos As Decimal, ByVal Total_Puntos_Regalo As Decimal, ByVal Importe_Pago_Puntos As Decimal, ByVal Puntos_Acumulados As Decimal, ByVal Abonado As Boolean, ByVal Facturado As Boolean, ByVal Num_Documento_Facturado As Decimal, ByVal TPV_Documento_Facturado As Decimal, ByVal Fecha_Documento_Facturado As Date, ByVal Rectificada As Boolean, ByVal Tipo_Fra_Rectificada As Decimal, ByVal Numero_Fra_Rectificada As Decimal, ByVal Fecha_Fra_Rectificada As Date, ByVal Fra_Rectificada_Serie As String, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Tipo_Vip As Decimal, ByVal Nota_Cabecera1 As String, ByVal Nota_Cabecera2 As String, ByVal Nota_Cabecera3 As String, ByVal Servicio_Domicilio As Boolean, ByVal Slip As Boolean, ByVal Saldo_Tarjeta As Decimal, ByVal Motivo_Abono As String, ByVal Cerrado_Desde_Handy As Boolean, ByVal Total_PMC As Decimal, ByVal Total_UPC As Decimal, ByVal Referencia_Visa As String, ByVal Codigo_Cliente_Pago As Decimal, ByVal DevoluIVA As Boolean, ByVal DevoluIVA_Id As String, ByVal DevoluIVA_Emitido As Boolean, ByVal CadenaBalanzaBDP As String, ByVal Inet_Ticket As Decimal, ByVal Inet_Clave As String, ByVal Inet_Minutos As Decimal, ByVal GUID_Cabecera() As Byte, ByVal GUID_Descuento() As Byte, ByVal GUID_Recargo() As Byte, ByVal GUID_Localizador As String, ByVal CRC As Integer, ByVal SuTurno As Decimal, ByVal Jalsavelnda As Boolean, ByVal NMT_Usuario As String, ByVal Total_Documento_Divisas_Gibraltar As Decimal, ByVal Total_Entregado_Divisas_Gibraltar As Decimal, ByVal Cambio_Divisas_Gibraltar As Decimal, ByVal Weblink As Boolean, ByVal Inet_Usuario As String, ByVal Fecha_Sistema As Date, ByVal NumImpresiones_Comprobante As Integer, ByVal CodigoRecever As String, ByVal IdWeblink As Integer, ByVal IdMarketplace As String, ByVal TipoDocumento_Cliente As Decimal, ByVal ControlFiscalIdentificativo As String, ByVal ControlFiscalQR As String, ByVal ControlFiscalIdentificativo1 As String, ByVal ControlFiscalIdentificativo2 As String, ByVal DocumentoEnviado_WebLink As Boolean, ByVal Email_Cliente As String, ByVal Comanda_Weblink As Integer, ByVal QrRecever As String, ByVal CodigoInformativo As String, ByVal Provincia_Cliente As String, ByVal Pais_Cliente As String, ByVal AbonoPorTraspasoHotel As Boolean, ByVal Fra_Rectificada As String, ByVal PaisResidencia_Cliente As Integer, ByVal Serie_Documento_Abonado As String, ByVal Numero_Documento_Abonado As Decimal, ByVal Fecha_Documento_Abonado As Date, ByVal Serie_Documento_Abono As String, ByVal Numero_Documento_Abono As Decimal, ByVal Fecha_Documento_Abono As Date, ByVal Market As Integer, ByVal MarketName As String, ByVal Codigo_IVA1 As Decimal, ByVal Codigo_IVA2 As Decimal, ByVal Codigo_IVA3 As Decimal, ByVal Codigo_IVA4 As Decimal, ByVal Codigo_IVA5 As Decimal, ByVal FacturacionBloqueada As Boolean, ByVal LoyaltyClientId As String, ByVal LoyaltyDiscountsIds As String, ByVal VendedorNIF As String, ByVal Nombre_Fiscal_Largo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha,Date)
            If (Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Documento")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Numero_Documento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Codigo_Cliente_Jalterix,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Codigo_Calle_Cliente,Decimal)
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Direccion_Cliente,String)
            End If
            If (Numero_Puerta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Puerta_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Numero_Puerta_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Poblacion_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Codigo_Zona,Decimal)
            If (Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Tel_Fijo_Envio,String)
            End If
            If (Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Tel_Movil_Envio,String)
            End If
            If (CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CIF_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CIF_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(SubCliente,Decimal)
            If (Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_SubCliente")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Nombre_SubCliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Total_Lineas,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Recargo_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Recargo_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Recargo_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Dto_Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Dto_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Dto_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(IVA1,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(IVA2,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(IVA3,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(IVA4,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(IVA5,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Base1,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Base2,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Base3,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Base4,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Base5,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Importe_IVA1,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Importe_IVA2,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Importe_IVA3,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Importe_IVA4,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Importe_IVA5,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Total_Documento,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Propina,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Total_Con_Propina,Decimal)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Hora_Apertura,Date)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Hora_Cierre,Date)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Empleado_Apertura,Decimal)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Empleado_Cierre,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Origen_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Repartidor,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Hora_Salida_Repartidor,Date)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Hora_Llegada_Repartidor,Date)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Num_Comanda_SD,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Salon,Decimal)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Mesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Ticket_Aparcado,Decimal)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Taburete,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Comensales,Decimal)
            If (Num_Habitacion_Hotel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Habitacion_Hotel")
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Num_Habitacion_Hotel,String)
            End If
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Importe_Entregado,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Cambio,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Pendiente,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Num_Comanda_Cocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Numero_Articulos,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Total_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Total_Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Importe_Pago_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Puntos_Acumulados,Decimal)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Abonado,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Facturado,Boolean)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Num_Documento_Facturado,Decimal)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(TPV_Documento_Facturado,Decimal)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Fecha_Documento_Facturado,Date)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Rectificada,Boolean)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Tipo_Fra_Rectificada,Decimal)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Numero_Fra_Rectificada,Decimal)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Fecha_Fra_Rectificada,Date)
            If (Fra_Rectificada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Fra_Rectificada_Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(Tipo_Vip,Decimal)
            If (Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera1")
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Nota_Cabecera1,String)
            End If
            If (Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera2")
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Nota_Cabecera2,String)
            End If
            If (Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera3")
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Nota_Cabecera3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Servicio_Domicilio,Boolean)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(Slip,Boolean)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(Saldo_Tarjeta,Decimal)
            If (Motivo_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Abono")
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Motivo_Abono,String)
            End If
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(Cerrado_Desde_Handy,Boolean)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Total_PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Total_UPC,Decimal)
            If (Referencia_Visa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia_Visa")
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(Referencia_Visa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(Codigo_Cliente_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(DevoluIVA,Boolean)
            If (DevoluIVA_Id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DevoluIVA_Id")
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(DevoluIVA_Id,String)
            End If
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(DevoluIVA_Emitido,Boolean)
            If (CadenaBalanzaBDP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CadenaBalanzaBDP")
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(CadenaBalanzaBDP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(Inet_Ticket,Decimal)
            If (Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Clave")
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(Inet_Clave,String)
            End If
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(Inet_Minutos,Decimal)
            If (GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Cabecera")
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(GUID_Cabecera,Byte())
            End If
            If (GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Descuento")
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(GUID_Descuento,Byte())
            End If
            If (GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Recargo")
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(GUID_Recargo,Byte())
            End If
            If (GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Localizador")
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(GUID_Localizador,String)
            End If
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(CRC,Integer)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(SuTurno,Decimal)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Jalsavelnda,Boolean)
            If (NMT_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NMT_Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(NMT_Usuario,String)
            End If
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Total_Documento_Divisas_Gibraltar,Decimal)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(Total_Entregado_Divisas_Gibraltar,Decimal)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(Cambio_Divisas_Gibraltar,Decimal)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(Weblink,Boolean)
            If (Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(Inet_Usuario,String)
            End If
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(Fecha_Sistema,Date)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(NumImpresiones_Comprobante,Integer)
            If (CodigoRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoRecever")
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(CodigoRecever,String)
            End If
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(IdWeblink,Integer)
            If (IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdMarketplace")
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(IdMarketplace,String)
            End If
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(TipoDocumento_Cliente,Decimal)
            If (ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo")
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(ControlFiscalIdentificativo,String)
            End If
            If (ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalQR")
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(ControlFiscalQR,String)
            End If
            If (ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo1")
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(ControlFiscalIdentificativo1,String)
            End If
            If (ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo2")
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(127).Value = CType(DocumentoEnviado_WebLink,Boolean)
            If (Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(Email_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(129).Value = CType(Comanda_Weblink,Integer)
            If (QrRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QrRecever")
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(QrRecever,String)
            End If
            If (CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoInformativo")
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(CodigoInformativo,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(Provincia_Cliente,String)
            End If
            If (Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pais_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(Pais_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(134).Value = CType(AbonoPorTraspasoHotel,Boolean)
            If (Fra_Rectificada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada")
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(Fra_Rectificada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(PaisResidencia_Cliente,Integer)
            If (Serie_Documento_Abonado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Documento_Abonado")
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(Serie_Documento_Abonado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(138).Value = CType(Numero_Documento_Abonado,Decimal)
            Me.Adapter.InsertCommand.Parameters(139).Value = CType(Fecha_Documento_Abonado,Date)
            If (Serie_Documento_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Documento_Abono")
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(Serie_Documento_Abono,String)
            End If
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(Numero_Documento_Abono,Decimal)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(Fecha_Documento_Abono,Date)
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(Market,Integer)
            If (MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarketName")
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(MarketName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(145).Value = CType(Codigo_IVA1,Decimal)
            Me.Adapter.InsertCommand.Parameters(146).Value = CType(Codigo_IVA2,Decimal)
            Me.Adapter.InsertCommand.Parameters(147).Value = CType(Codigo_IVA3,Decimal)
            Me.Adapter.InsertCommand.Parameters(148).Value = CType(Codigo_IVA4,Decimal)
            Me.Adapter.InsertCommand.Parameters(149).Value = CType(Codigo_IVA5,Decimal)
            Me.Adapter.InsertCommand.Parameters(150).Value = CType(FacturacionBloqueada,Boolean)
            If (LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyClientId")
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(LoyaltyClientId,String)
            End If
            If (LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyDiscountsIds")
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(LoyaltyDiscountsIds,String)
            End If
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(VendedorNIF,String)
            End If
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(Nombre_Fiscal_Largo,String)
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
