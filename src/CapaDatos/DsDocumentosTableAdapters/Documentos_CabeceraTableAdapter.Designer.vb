Namespace DsDocumentosTableAdapters
    
    Partial Public Class Documentos_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Numero_Documento As String, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Codigo_Cliente_Jalterix As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Codigo_Calle_Cliente As Decimal, ByVal Original_Direccion_Cliente As String, ByVal Original_Numero_Puerta_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Codigo_Zona As Decimal, ByVal Original_Tel_Fijo_Envio As String, ByVal Original_Tel_Movil_Envio As String, ByVal Original_CIF_Cliente As String, ByVal Original_SubCliente As Decimal, ByVal Original_Nombre_SubCliente As String, ByVal Original_Total_Lineas As Decimal, ByVal Original_Recargo_Pct As Decimal, ByVal Original_Recargo_Base As Decimal, ByVal Original_Recargo_Importe As Decimal, ByVal Original_Dto_Pct As Decimal, ByVal Original_Dto_Base As Decimal, ByVal Original_Dto_Importe As Decimal, ByVal Original_IVA1 As Decimal, ByVal Original_IVA2 As Decimal, ByVal Original_IVA3 As Decimal, ByVal Original_IVA4 As Decimal, ByVal Original_IVA5 As Decimal, ByVal Original_Base1 As Decimal, ByVal Original_Base2 As Decimal, ByVal Original_Base3 As Decimal, ByVal Original_Base4 As Decimal, ByVal Original_Base5 As Decimal, ByVal Original_Importe_IVA1 As Decimal, ByVal Original_Importe_IVA2 As Decimal, ByVal Original_Importe_IVA3 As Decimal, ByVal Original_Importe_IVA4 As Decimal, ByVal Original_Importe_IVA5 As Decimal, ByVal Original_Total_Documento As Decimal, ByVal Original_Propina As Decimal, ByVal Original_Total_Con_Propina As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Turno As Decimal, ByVal Original_Hora_Apertura As Date, ByVal Original_Hora_Cierre As Date, ByVal Original_Empleado_Apertura As Decimal, ByVal Original_Empleado_Cierre As Decimal, ByVal Original_Origen_Comanda As Decimal, ByVal Original_Repartidor As Decimal, ByVal Original_Hora_Salida_Repartidor As Date, ByVal Original_Hora_Llegada_Repartidor As Date, ByVal Original_Num_Comanda_SD As Decimal, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Salon As Decimal, ByVal Original_Mesa As Decimal, ByVal Original_Ticket_Aparcado As Decimal, ByVal Original_Taburete As Decimal, ByVal Original_Comensales As Decimal, ByVal Original_Num_Habitacion_Hotel As String, ByVal Original_Importe_Entregado As Decimal, ByVal Original_Cambio As Decimal, ByVal Original_Pendiente As Boolean, ByVal Original_Num_Comanda_Cocina As Decimal, ByVal Original_Numero_Articulos As Decimal, ByVal Original_Total_Puntos As Decimal, ByVal Original_Total_Puntos_Regalo As Decimal, ByVal Original_Importe_Pago_Puntos As Decimal, ByVal Original_Puntos_Acumulados As Decimal, ByVal Original_Abonado As Boolean, ByVal Original_Facturado As Boolean, ByVal Original_Num_Documento_Facturado As Decimal, ByVal Original_TPV_Documento_Facturado As Decimal, ByVal Original_Fecha_Documento_Facturado As Date, ByVal Original_Rectificada As Boolean, ByVal Original_Tipo_Fra_Rectificada As Decimal, ByVal Original_Numero_Fra_Rectificada As Decimal, ByVal Original_Fecha_Fra_Rectificada As Date, ByVal Original_Fra_Rectificada_Serie As String, ByVal Original_Personal As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Nota_Cabecera1 As String, ByVal Original_Nota_Cabecera2 As String, ByVal Original_Nota_Cabecera3 As String, ByVal Original_Servicio_Domicilio As Boolean, ByVal Original_Slip As Boolean, ByVal Original_Saldo_Tarjeta As Decimal, ByVal Original_Motivo_Abono As String, ByVal Original_Cerrado_Desde_Handy As Boolean, ByVal Original_Total_PMC As Decimal, ByVal Original_Total_UPC As Decimal, ByVal Original_Referencia_Visa As String, ByVal Original_Codigo_Cliente_Pago As Decimal, ByVal Original_DevoluIVA As Boolean, ByVal Original_DevoluIVA_Id As String, ByVal Original_DevoluIVA_Emitido As Boolean, ByVal Original_CadenaBalanzaBDP As String, ByVal Original_Inet_Ticket As Decimal, ByVal Original_Inet_Clave As String, ByVal Original_Inet_Minutos As Decimal, ByVal Original_GUID_Cabecera() As Byte, ByVal Original_GUID_Descuento() As Byte, ByVal Original_GUID_Recargo() As Byte, ByVal Original_GUID_Localizador As String, ByVal Original_CRC As Integer, ByVal Original_SuTurno As Decimal, ByVal Original_Jalsavelnda As Boolean, ByVal Original_NMT_Usuario As String, ByVal Original_Total_Documento_Divisas_Gibraltar As Decimal, ByVal Original_Total_Entregado_Divisas_Gibraltar As Decimal, ByVal Original_Cambio_Divisas_Gibraltar As Decimal, ByVal Original_Weblink As Boolean, ByVal Original_Inet_Usuario As String, ByVal Original_Fecha_Sistema As Date, ByVal Original_NumImpresiones_Comprobante As Integer, ByVal Original_CodigoRecever As String, ByVal Original_IdWeblink As Integer, ByVal Original_IdMarketplace As String, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_ControlFiscalIdentificativo As String, ByVal Original_ControlFiscalQR As String, ByVal Original_ControlFiscalIdentificativo1 As String, ByVal Original_ControlFiscalIdentificativo2 As String, ByVal Original_DocumentoEnviado_WebLink As Boolean, ByVal Original_Email_Cliente As String, ByVal Original_Comanda_Weblink As Integer, ByVal Original_QrRecever As String, ByVal Original_CodigoInformativo As String, ByVal Original_Provincia_Cliente As String, ByVal Original_Pais_Cliente As String, ByVal Original_AbonoPorTraspasoHotel As Boolean, ByVal Original_Fra_Rectificada As String, ByVal Original_PaisResidencia_Cliente As Integer, ByVal Original_Serie_Documento_Abonado As String, ByVal Original_Numero_Documento_Abonado As Decimal, ByVal Original_Fecha_Documento_Abonado As Date, ByVal Original_Serie_Documento_Abono As String, ByVal Original_Numero_Documento_Abono As Decimal, ByVal Original_Fecha_Documento_Abono As Date, ByVal Original_Market As Integer, ByVal Original_MarketName As String, ByVal Original_Codigo_IVA1 As Decimal, ByVal Original_Codigo_IVA2 As Decimal, ByVal Original_Codigo_IVA3 As Decimal, ByVal Original_Codigo_IVA4 As Decimal, ByVal Original_Codigo_IVA5 As Decimal, ByVal Original_FacturacionBloqueada As Boolean, ByVal Original_LoyaltyClientId As String, ByVal Original_LoyaltyDiscountsIds As String, ByVal Original_VendedorNIF As String, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha,Date)
            If (Original_Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Documento")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Numero_Documento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Codigo_Cliente_Jalterix,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Codigo_Calle_Cliente,Decimal)
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Direccion_Cliente,String)
            End If
            If (Original_Numero_Puerta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Puerta_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Numero_Puerta_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Poblacion_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Codigo_Zona,Decimal)
            If (Original_Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Tel_Fijo_Envio,String)
            End If
            If (Original_Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Tel_Movil_Envio,String)
            End If
            If (Original_CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CIF_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_CIF_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_SubCliente,Decimal)
            If (Original_Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_SubCliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Nombre_SubCliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Total_Lineas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Recargo_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Recargo_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Recargo_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Dto_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Dto_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Dto_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_IVA1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_IVA2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_IVA3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_IVA4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_IVA5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Base1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Base2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Base3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Base4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Base5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Importe_IVA1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Importe_IVA2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Importe_IVA3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Importe_IVA4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Importe_IVA5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Total_Documento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Propina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Total_Con_Propina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Hora_Apertura,Date)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Hora_Cierre,Date)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Empleado_Apertura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Empleado_Cierre,Decimal)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Origen_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Repartidor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Hora_Salida_Repartidor,Date)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Hora_Llegada_Repartidor,Date)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Num_Comanda_SD,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Salon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Ticket_Aparcado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Taburete,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Comensales,Decimal)
            If (Original_Num_Habitacion_Hotel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Habitacion_Hotel")
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Num_Habitacion_Hotel,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Importe_Entregado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Cambio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Pendiente,Boolean)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Num_Comanda_Cocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Numero_Articulos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Total_Puntos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Total_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Importe_Pago_Puntos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Puntos_Acumulados,Decimal)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Abonado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Facturado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Num_Documento_Facturado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_TPV_Documento_Facturado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Fecha_Documento_Facturado,Date)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Rectificada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Tipo_Fra_Rectificada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Numero_Fra_Rectificada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Fecha_Fra_Rectificada,Date)
            If (Original_Fra_Rectificada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Fra_Rectificada_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Tipo_Vip,Decimal)
            If (Original_Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera1")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Nota_Cabecera1,String)
            End If
            If (Original_Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera2")
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Nota_Cabecera2,String)
            End If
            If (Original_Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera3")
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Nota_Cabecera3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Servicio_Domicilio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Slip,Boolean)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Saldo_Tarjeta,Decimal)
            If (Original_Motivo_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Abono")
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Motivo_Abono,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Cerrado_Desde_Handy,Boolean)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Total_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Total_UPC,Decimal)
            If (Original_Referencia_Visa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia_Visa")
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Referencia_Visa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Codigo_Cliente_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_DevoluIVA,Boolean)
            If (Original_DevoluIVA_Id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DevoluIVA_Id")
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_DevoluIVA_Id,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_DevoluIVA_Emitido,Boolean)
            If (Original_CadenaBalanzaBDP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CadenaBalanzaBDP")
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_CadenaBalanzaBDP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Inet_Ticket,Decimal)
            If (Original_Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Clave")
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_Inet_Clave,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Inet_Minutos,Decimal)
            If (Original_GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Cabecera")
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_GUID_Cabecera,Byte())
            End If
            If (Original_GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Descuento")
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_GUID_Descuento,Byte())
            End If
            If (Original_GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Recargo")
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_GUID_Recargo,Byte())
            End If
            If (Original_GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Localizador")
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_GUID_Localizador,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_CRC,Integer)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_SuTurno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Jalsavelnda,Boolean)
            If (Original_NMT_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NMT_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_NMT_Usuario,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Total_Documento_Divisas_Gibraltar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Total_Entregado_Divisas_Gibraltar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Cambio_Divisas_Gibraltar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Weblink,Boolean)
            If (Original_Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_Inet_Usuario,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_Fecha_Sistema,Date)
            Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_NumImpresiones_Comprobante,Integer)
            If (Original_CodigoRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoRecever")
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_CodigoRecever,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_IdWeblink,Integer)
            If (Original_IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdMarketplace")
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_IdMarketplace,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo")
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_ControlFiscalIdentificativo,String)
            End If
            If (Original_ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalQR")
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_ControlFiscalQR,String)
            End If
            If (Original_ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo1")
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_ControlFiscalIdentificativo1,String)
            End If
            If (Original_ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo2")
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_DocumentoEnviado_WebLink,Boolean)
            If (Original_Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_Email_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Comanda_Weblink,Integer)
            If (Original_QrRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_QrRecever")
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_QrRecever,String)
            End If
            If (Original_CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoInformativo")
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_CodigoInformativo,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pais_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_Pais_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_AbonoPorTraspasoHotel,Boolean)
            If (Original_Fra_Rectificada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada")
            Else
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Fra_Rectificada,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_PaisResidencia_Cliente,Integer)
            If (Original_Serie_Documento_Abonado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Documento_Abonado")
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_Serie_Documento_Abonado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_Numero_Documento_Abonado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_Fecha_Documento_Abonado,Date)
            If (Original_Serie_Documento_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Documento_Abono")
            Else
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_Serie_Documento_Abono,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_Numero_Documento_Abono,Decimal)
            Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_Fecha_Documento_Abono,Date)
            Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_Market,Integer)
            If (Original_MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarketName")
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_MarketName,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_Codigo_IVA1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_Codigo_IVA2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_Codigo_IVA3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_Codigo_IVA4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_Codigo_IVA5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_FacturacionBloqueada,Boolean)
            If (Original_LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyClientId")
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_LoyaltyClientId,String)
            End If
            If (Original_LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyDiscountsIds")
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_LoyaltyDiscountsIds,String)
            End If
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_VendedorNIF,String)
            End If
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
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
