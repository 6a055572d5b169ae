Option Strict Off
Option Explicit On

Namespace DsDocumentosTableAdapters
    
    Partial Public Class Documentos_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Serie As String,  _
                    ByVal Numero As Decimal,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Numero_Documento As String,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Codigo_Cliente_Jalterix As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Codigo_Calle_Cliente As Decimal,  _
                    ByVal Direccion_Cliente As String,  _
                    ByVal Numero_Puerta_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Codigo_Zona As Decimal,  _
                    ByVal Tel_Fijo_Envio As String,  _
                    ByVal Tel_Movil_Envio As String,  _
                    ByVal CIF_Cliente As String,  _
                    ByVal SubCliente As Decimal,  _
                    ByVal Nombre_SubCliente As String,  _
                    ByVal Total_Lineas As Decimal,  _
                    ByVal Recargo_Pct As Decimal,  _
                    ByVal Recargo_Base As Decimal,  _
                    ByVal Recargo_Importe As Decimal,  _
                    ByVal Dto_Pct As Decimal,  _
                    ByVal Dto_Base As Decimal,  _
                    ByVal Dto_Importe As Decimal,  _
                    ByVal IVA1 As Decimal,  _
                    ByVal IVA2 As Decimal,  _
                    ByVal IVA3 As Decimal,  _
                    ByVal IVA4 As Decimal,  _
                    ByVal IVA5 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Importe_IVA1 As Decimal,  _
                    ByVal Importe_IVA2 As Decimal,  _
                    ByVal Importe_IVA3 As Decimal,  _
                    ByVal Importe_IVA4 As Decimal,  _
                    ByVal Importe_IVA5 As Decimal,  _
                    ByVal Total_Documento As Decimal,  _
                    ByVal Propina As Decimal,  _
                    ByVal Total_Con_Propina As Decimal,  _
                    ByVal IVA_Incluido As Boolean,  _
                    ByVal Turno As Decimal,  _
                    ByVal Hora_Apertura As Date,  _
                    ByVal Hora_Cierre As Date,  _
                    ByVal Empleado_Apertura As Decimal,  _
                    ByVal Empleado_Cierre As Decimal,  _
                    ByVal Origen_Comanda As Decimal,  _
                    ByVal Repartidor As Decimal,  _
                    ByVal Hora_Salida_Repartidor As Date,  _
                    ByVal Hora_Llegada_Repartidor As Date,  _
                    ByVal Num_Comanda_SD As Decimal,  _
                    ByVal Num_Impresiones As Decimal,  _
                    ByVal Salon As Decimal,  _
                    ByVal Mesa As Decimal,  _
                    ByVal Ticket_Aparcado As Decimal,  _
                    ByVal Taburete As Decimal,  _
                    ByVal Comensales As Decimal,  _
                    ByVal Num_Habitacion_Hotel As String,  _
                    ByVal Importe_Entregado As Decimal,  _
                    ByVal Cambio As Decimal,  _
                    ByVal Pendiente As Boolean,  _
                    ByVal Num_Comanda_Cocina As Decimal,  _
                    ByVal Numero_Articulos As Decimal,  _
                    ByVal Total_Puntos As Decimal,  _
                    ByVal Total_Puntos_Regalo As Decimal,  _
                    ByVal Importe_Pago_Puntos As Decimal,  _
                    ByVal Puntos_Acumulados As Decimal,  _
                    ByVal Abonado As Boolean,  _
                    ByVal Facturado As Boolean,  _
                    ByVal Num_Documento_Facturado As Decimal,  _
                    ByVal TPV_Documento_Facturado As Decimal,  _
                    ByVal Fecha_Documento_Facturado As Date,  _
                    ByVal Rectificada As Boolean,  _
                    ByVal Tipo_Fra_Rectificada As Decimal,  _
                    ByVal Numero_Fra_Rectificada As Decimal,  _
                    ByVal Fecha_Fra_Rectificada As Date,  _
                    ByVal Fra_Rectificada_Serie As String,  _
                    ByVal Personal As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal Nota_Cabecera1 As String,  _
                    ByVal Nota_Cabecera2 As String,  _
                    ByVal Nota_Cabecera3 As String,  _
                    ByVal Servicio_Domicilio As Boolean,  _
                    ByVal Slip As Boolean,  _
                    ByVal Saldo_Tarjeta As Decimal,  _
                    ByVal Motivo_Abono As String,  _
                    ByVal Cerrado_Desde_Handy As Boolean,  _
                    ByVal Total_PMC As Decimal,  _
                    ByVal Total_UPC As Decimal,  _
                    ByVal Referencia_Visa As String,  _
                    ByVal Codigo_Cliente_Pago As Decimal,  _
                    ByVal DevoluIVA As Boolean,  _
                    ByVal DevoluIVA_Id As String,  _
                    ByVal DevoluIVA_Emitido As Boolean,  _
                    ByVal CadenaBalanzaBDP As String,  _
                    ByVal Inet_Ticket As Decimal,  _
                    ByVal Inet_Clave As String,  _
                    ByVal Inet_Minutos As Decimal,  _
                    ByVal GUID_Cabecera() As Byte,  _
                    ByVal GUID_Descuento() As Byte,  _
                    ByVal GUID_Recargo() As Byte,  _
                    ByVal GUID_Localizador As String,  _
                    ByVal CRC As Integer,  _
                    ByVal SuTurno As Decimal,  _
                    ByVal Jalsavelnda As Boolean,  _
                    ByVal NMT_Usuario As String,  _
                    ByVal Total_Documento_Divisas_Gibraltar As Decimal,  _
                    ByVal Total_Entregado_Divisas_Gibraltar As Decimal,  _
                    ByVal Cambio_Divisas_Gibraltar As Decimal,  _
                    ByVal Weblink As Boolean,  _
                    ByVal Inet_Usuario As String,  _
                    ByVal Fecha_Sistema As Date,  _
                    ByVal NumImpresiones_Comprobante As Integer,  _
                    ByVal CodigoRecever As String,  _
                    ByVal IdWeblink As Integer,  _
                    ByVal IdMarketplace As String,  _
                    ByVal TipoDocumento_Cliente As Decimal,  _
                    ByVal ControlFiscalIdentificativo As String,  _
                    ByVal ControlFiscalQR As String,  _
                    ByVal ControlFiscalIdentificativo1 As String,  _
                    ByVal ControlFiscalIdentificativo2 As String,  _
                    ByVal DocumentoEnviado_WebLink As Boolean,  _
                    ByVal Email_Cliente As String,  _
                    ByVal Comanda_Weblink As Integer,  _
                    ByVal QrRecever As String,  _
                    ByVal CodigoInformativo As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Pais_Cliente As String,  _
                    ByVal AbonoPorTraspasoHotel As Boolean,  _
                    ByVal Fra_Rectificada As String,  _
                    ByVal PaisResidencia_Cliente As Integer,  _
                    ByVal Serie_Documento_Abonado As String,  _
                    ByVal Numero_Documento_Abonado As Decimal,  _
                    ByVal Fecha_Documento_Abonado As Date,  _
                    ByVal Serie_Documento_Abono As String,  _
                    ByVal Numero_Documento_Abono As Decimal,  _
                    ByVal Fecha_Documento_Abono As Date,  _
                    ByVal Market As Integer,  _
                    ByVal MarketName As String,  _
                    ByVal Codigo_IVA1 As Decimal,  _
                    ByVal Codigo_IVA2 As Decimal,  _
                    ByVal Codigo_IVA3 As Decimal,  _
                    ByVal Codigo_IVA4 As Decimal,  _
                    ByVal Codigo_IVA5 As Decimal,  _
                    ByVal FacturacionBloqueada As Boolean,  _
                    ByVal LoyaltyClientId As String,  _
                    ByVal LoyaltyDiscountsIds As String,  _
                    ByVal VendedorNIF As String,  _
                    ByVal Nombre_Fiscal_Largo As String,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Numero As Decimal,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Numero_Documento As String,  _
                    ByVal Original_Codigo_Cliente As Decimal,  _
                    ByVal Original_Codigo_Cliente_Jalterix As Decimal,  _
                    ByVal Original_Nombre_Cliente As String,  _
                    ByVal Original_Codigo_Calle_Cliente As Decimal,  _
                    ByVal Original_Direccion_Cliente As String,  _
                    ByVal Original_Numero_Puerta_Cliente As String,  _
                    ByVal Original_CP_Cliente As String,  _
                    ByVal Original_Poblacion_Cliente As String,  _
                    ByVal Original_Codigo_Zona As Decimal,  _
                    ByVal Original_Tel_Fijo_Envio As String,  _
                    ByVal Original_Tel_Movil_Envio As String,  _
                    ByVal Original_CIF_Cliente As String,  _
                    ByVal Original_SubCliente As Decimal,  _
                    ByVal Original_Nombre_SubCliente As String,  _
                    ByVal Original_Total_Lineas As Decimal,  _
                    ByVal Original_Recargo_Pct As Decimal,  _
                    ByVal Original_Recargo_Base As Decimal,  _
                    ByVal Original_Recargo_Importe As Decimal,  _
                    ByVal Original_Dto_Pct As Decimal,  _
                    ByVal Original_Dto_Base As Decimal,  _
                    ByVal Original_Dto_Importe As Decimal,  _
                    ByVal Original_IVA1 As Decimal,  _
                    ByVal Original_IVA2 As Decimal,  _
                    ByVal Original_IVA3 As Decimal,  _
                    ByVal Original_IVA4 As Decimal,  _
                    ByVal Original_IVA5 As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Importe_IVA1 As Decimal,  _
                    ByVal Original_Importe_IVA2 As Decimal,  _
                    ByVal Original_Importe_IVA3 As Decimal,  _
                    ByVal Original_Importe_IVA4 As Decimal,  _
                    ByVal Original_Importe_IVA5 As Decimal,  _
                    ByVal Original_Total_Documento As Decimal,  _
                    ByVal Original_Propina As Decimal,  _
                    ByVal Original_Total_Con_Propina As Decimal,  _
                    ByVal Original_IVA_Incluido As Boolean,  _
                    ByVal Original_Turno As Decimal,  _
                    ByVal Original_Hora_Apertura As Date,  _
                    ByVal Original_Hora_Cierre As Date,  _
                    ByVal Original_Empleado_Apertura As Decimal,  _
                    ByVal Original_Empleado_Cierre As Decimal,  _
                    ByVal Original_Origen_Comanda As Decimal,  _
                    ByVal Original_Repartidor As Decimal,  _
                    ByVal Original_Hora_Salida_Repartidor As Date,  _
                    ByVal Original_Hora_Llegada_Repartidor As Date,  _
                    ByVal Original_Num_Comanda_SD As Decimal,  _
                    ByVal Original_Num_Impresiones As Decimal,  _
                    ByVal Original_Salon As Decimal,  _
                    ByVal Original_Mesa As Decimal,  _
                    ByVal Original_Ticket_Aparcado As Decimal,  _
                    ByVal Original_Taburete As Decimal,  _
                    ByVal Original_Comensales As Decimal,  _
                    ByVal Original_Num_Habitacion_Hotel As String,  _
                    ByVal Original_Importe_Entregado As Decimal,  _
                    ByVal Original_Cambio As Decimal,  _
                    ByVal Original_Pendiente As Boolean,  _
                    ByVal Original_Num_Comanda_Cocina As Decimal,  _
                    ByVal Original_Numero_Articulos As Decimal,  _
                    ByVal Original_Total_Puntos As Decimal,  _
                    ByVal Original_Total_Puntos_Regalo As Decimal,  _
                    ByVal Original_Importe_Pago_Puntos As Decimal,  _
                    ByVal Original_Puntos_Acumulados As Decimal,  _
                    ByVal Original_Abonado As Boolean,  _
                    ByVal Original_Facturado As Boolean,  _
                    ByVal Original_Num_Documento_Facturado As Decimal,  _
                    ByVal Original_TPV_Documento_Facturado As Decimal,  _
                    ByVal Original_Fecha_Documento_Facturado As Date,  _
                    ByVal Original_Rectificada As Boolean,  _
                    ByVal Original_Tipo_Fra_Rectificada As Decimal,  _
                    ByVal Original_Numero_Fra_Rectificada As Decimal,  _
                    ByVal Original_Fecha_Fra_Rectificada As Date,  _
                    ByVal Original_Fra_Rectificada_Serie As String,  _
                    ByVal Original_Personal As Boolean,  _
                    ByVal Original_Regalo As Boolean,  _
                    ByVal Original_Tipo_Vip As Decimal,  _
                    ByVal Original_Nota_Cabecera1 As String,  _
                    ByVal Original_Nota_Cabecera2 As String,  _
                    ByVal Original_Nota_Cabecera3 As String,  _
                    ByVal Original_Servicio_Domicilio As Boolean,  _
                    ByVal Original_Slip As Boolean,  _
                    ByVal Original_Saldo_Tarjeta As Decimal,  _
                    ByVal Original_Motivo_Abono As String,  _
                    ByVal Original_Cerrado_Desde_Handy As Boolean,  _
                    ByVal Original_Total_PMC As Decimal,  _
                    ByVal Original_Total_UPC As Decimal,  _
                    ByVal Original_Referencia_Visa As String,  _
                    ByVal Original_Codigo_Cliente_Pago As Decimal,  _
                    ByVal Original_DevoluIVA As Boolean,  _
                    ByVal Original_DevoluIVA_Id As String,  _
                    ByVal Original_DevoluIVA_Emitido As Boolean,  _
                    ByVal Original_CadenaBalanzaBDP As String,  _
                    ByVal Original_Inet_Ticket As Decimal,  _
                    ByVal Original_Inet_Clave As String,  _
                    ByVal Original_Inet_Minutos As Decimal,  _
                    ByVal Original_GUID_Cabecera() As Byte,  _
                    ByVal Original_GUID_Descuento() As Byte,  _
                    ByVal Original_GUID_Recargo() As Byte,  _
                    ByVal Original_GUID_Localizador As String,  _
                    ByVal Original_CRC As Integer,  _
                    ByVal Original_SuTurno As Decimal,  _
                    ByVal Original_Jalsavelnda As Boolean,  _
                    ByVal Original_NMT_Usuario As String,  _
                    ByVal Original_Total_Documento_Divisas_Gibraltar As Decimal,  _
                    ByVal Original_Total_Entregado_Divisas_Gibraltar As Decimal,  _
                    ByVal Original_Cambio_Divisas_Gibraltar As Decimal,  _
                    ByVal Original_Weblink As Boolean,  _
                    ByVal Original_Inet_Usuario As String,  _
                    ByVal Original_Fecha_Sistema As Date,  _
                    ByVal Original_NumImpresiones_Comprobante As Integer,  _
                    ByVal Original_CodigoRecever As String,  _
                    ByVal Original_IdWeblink As Integer,  _
                    ByVal Original_IdMarketplace As String,  _
                    ByVal Original_TipoDocumento_Cliente As Decimal,  _
                    ByVal Original_ControlFiscalIdentificativo As String,  _
                    ByVal Original_ControlFiscalQR As String,  _
                    ByVal Original_ControlFiscalIdentificativo1 As String,  _
                    ByVal Original_ControlFiscalIdentificativo2 As String,  _
                    ByVal Original_DocumentoEnviado_WebLink As Boolean,  _
                    ByVal Original_Email_Cliente As String,  _
                    ByVal Original_Comanda_Weblink As Integer,  _
                    ByVal Original_QrRecever As String,  _
                    ByVal Original_CodigoInformativo As String,  _
                    ByVal Original_Provincia_Cliente As String,  _
                    ByVal Original_Pais_Cliente As String,  _
                    ByVal Original_AbonoPorTraspasoHotel As Boolean,  _
                    ByVal Original_Fra_Rectificada As String,  _
                    ByVal Original_PaisResidencia_Cliente As Integer,  _
                    ByVal Original_Serie_Documento_Abonado As String,  _
                    ByVal Original_Numero_Documento_Abonado As Decimal,  _
                    ByVal Original_Fecha_Documento_Abonado As Date,  _
                    ByVal Original_Serie_Documento_Abono As String,  _
                    ByVal Original_Numero_Documento_Abono As Decimal,  _
                    ByVal Original_Fecha_Documento_Abono As Date,  _
                    ByVal Original_Market As Integer,  _
                    ByVal Original_MarketName As String,  _
                    ByVal Original_Codigo_IVA1 As Decimal,  _
                    ByVal Original_Codigo_IVA2 As Decimal,  _
                    ByVal Original_Codigo_IVA3 As Decimal,  _
                    ByVal Original_Codigo_IVA4 As Decimal,  _
                    ByVal Original_Codigo_IVA5 As Decimal,  _
                    ByVal Original_FacturacionBloqueada As Boolean,  _
                    ByVal Original_LoyaltyClientId As String,  _
                    ByVal Original_LoyaltyDiscountsIds As String,  _
                    ByVal Original_VendedorNIF As String,  _
                    ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha,Date)
            If (Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Numero_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Codigo_Cliente_Jalterix,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Codigo_Calle_Cliente,Decimal)
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Direccion_Cliente,String)
            End If
            If (Numero_Puerta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Puerta_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Numero_Puerta_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Poblacion_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Codigo_Zona,Decimal)
            If (Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Tel_Fijo_Envio,String)
            End If
            If (Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Tel_Movil_Envio,String)
            End If
            If (CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CIF_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SubCliente,Decimal)
            If (Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_SubCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Nombre_SubCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Total_Lineas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Recargo_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Recargo_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Recargo_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Dto_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Dto_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Dto_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Importe_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Importe_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Importe_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Importe_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Importe_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Total_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Total_Con_Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Hora_Apertura,Date)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Hora_Cierre,Date)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Empleado_Apertura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Empleado_Cierre,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Origen_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Repartidor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Hora_Salida_Repartidor,Date)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Hora_Llegada_Repartidor,Date)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Num_Comanda_SD,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Taburete,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Comensales,Decimal)
            If (Num_Habitacion_Hotel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Habitacion_Hotel")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Num_Habitacion_Hotel,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Importe_Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Cambio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Pendiente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Num_Comanda_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Numero_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Total_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Total_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Importe_Pago_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Puntos_Acumulados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Abonado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Facturado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Num_Documento_Facturado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(TPV_Documento_Facturado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Fecha_Documento_Facturado,Date)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Rectificada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Tipo_Fra_Rectificada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Numero_Fra_Rectificada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Fecha_Fra_Rectificada,Date)
            If (Fra_Rectificada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Fra_Rectificada_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Tipo_Vip,Decimal)
            If (Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera1")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Nota_Cabecera1,String)
            End If
            If (Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera2")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Nota_Cabecera2,String)
            End If
            If (Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera3")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Nota_Cabecera3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Servicio_Domicilio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Slip,Boolean)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Saldo_Tarjeta,Decimal)
            If (Motivo_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Abono")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Motivo_Abono,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Cerrado_Desde_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Total_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Total_UPC,Decimal)
            If (Referencia_Visa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia_Visa")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Referencia_Visa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Codigo_Cliente_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(DevoluIVA,Boolean)
            If (DevoluIVA_Id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DevoluIVA_Id")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(DevoluIVA_Id,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(DevoluIVA_Emitido,Boolean)
            If (CadenaBalanzaBDP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CadenaBalanzaBDP")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(CadenaBalanzaBDP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Inet_Ticket,Decimal)
            If (Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Inet_Clave,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Inet_Minutos,Decimal)
            If (GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Cabecera")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(GUID_Cabecera,Byte())
            End If
            If (GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Descuento")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(GUID_Descuento,Byte())
            End If
            If (GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Recargo")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(GUID_Recargo,Byte())
            End If
            If (GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Localizador")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(GUID_Localizador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(CRC,Integer)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(SuTurno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Jalsavelnda,Boolean)
            If (NMT_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NMT_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(NMT_Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Total_Documento_Divisas_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Total_Entregado_Divisas_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Cambio_Divisas_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Weblink,Boolean)
            If (Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inet_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Inet_Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Fecha_Sistema,Date)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(NumImpresiones_Comprobante,Integer)
            If (CodigoRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoRecever")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(CodigoRecever,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(IdWeblink,Integer)
            If (IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdMarketplace")
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(IdMarketplace,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(TipoDocumento_Cliente,Decimal)
            If (ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(ControlFiscalIdentificativo,String)
            End If
            If (ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalQR")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(ControlFiscalQR,String)
            End If
            If (ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(ControlFiscalIdentificativo1,String)
            End If
            If (ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(DocumentoEnviado_WebLink,Boolean)
            If (Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Email_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Comanda_Weblink,Integer)
            If (QrRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QrRecever")
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(QrRecever,String)
            End If
            If (CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoInformativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(CodigoInformativo,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Provincia_Cliente,String)
            End If
            If (Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pais_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Pais_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(AbonoPorTraspasoHotel,Boolean)
            If (Fra_Rectificada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Fra_Rectificada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(PaisResidencia_Cliente,Integer)
            If (Serie_Documento_Abonado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Documento_Abonado")
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Serie_Documento_Abonado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Numero_Documento_Abonado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Fecha_Documento_Abonado,Date)
            If (Serie_Documento_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Documento_Abono")
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Serie_Documento_Abono,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Numero_Documento_Abono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Fecha_Documento_Abono,Date)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Market,Integer)
            If (MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarketName")
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(MarketName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Codigo_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Codigo_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Codigo_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Codigo_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Codigo_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(FacturacionBloqueada,Boolean)
            If (LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyClientId")
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(LoyaltyClientId,String)
            End If
            If (LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoyaltyDiscountsIds")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(LoyaltyDiscountsIds,String)
            End If
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(VendedorNIF,String)
            End If
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Fecha,Date)
            If (Original_Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Numero_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Codigo_Cliente_Jalterix,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Codigo_Calle_Cliente,Decimal)
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Direccion_Cliente,String)
            End If
            If (Original_Numero_Puerta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Puerta_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Numero_Puerta_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Poblacion_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Codigo_Zona,Decimal)
            If (Original_Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Tel_Fijo_Envio,String)
            End If
            If (Original_Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Tel_Movil_Envio,String)
            End If
            If (Original_CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_CIF_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_SubCliente,Decimal)
            If (Original_Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_SubCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Nombre_SubCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Total_Lineas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Recargo_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Recargo_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Recargo_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Dto_Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Dto_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Dto_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Importe_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_Importe_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Importe_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Importe_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Importe_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Total_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Total_Con_Propina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Hora_Apertura,Date)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Hora_Cierre,Date)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Empleado_Apertura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Empleado_Cierre,Decimal)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Origen_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Repartidor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Hora_Salida_Repartidor,Date)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Hora_Llegada_Repartidor,Date)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Num_Comanda_SD,Decimal)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Taburete,Decimal)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Comensales,Decimal)
            If (Original_Num_Habitacion_Hotel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Habitacion_Hotel")
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Num_Habitacion_Hotel,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Importe_Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Cambio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Pendiente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Num_Comanda_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Numero_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Total_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Total_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Importe_Pago_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Puntos_Acumulados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Abonado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Facturado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Num_Documento_Facturado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_TPV_Documento_Facturado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Fecha_Documento_Facturado,Date)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Rectificada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Tipo_Fra_Rectificada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Numero_Fra_Rectificada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_Fecha_Fra_Rectificada,Date)
            If (Original_Fra_Rectificada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Fra_Rectificada_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Tipo_Vip,Decimal)
            If (Original_Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera1")
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Nota_Cabecera1,String)
            End If
            If (Original_Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera2")
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Nota_Cabecera2,String)
            End If
            If (Original_Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera3")
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_Nota_Cabecera3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_Servicio_Domicilio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Slip,Boolean)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Saldo_Tarjeta,Decimal)
            If (Original_Motivo_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Abono")
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_Motivo_Abono,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Cerrado_Desde_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_Total_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_Total_UPC,Decimal)
            If (Original_Referencia_Visa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia_Visa")
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_Referencia_Visa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_Codigo_Cliente_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_DevoluIVA,Boolean)
            If (Original_DevoluIVA_Id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DevoluIVA_Id")
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_DevoluIVA_Id,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_DevoluIVA_Emitido,Boolean)
            If (Original_CadenaBalanzaBDP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CadenaBalanzaBDP")
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_CadenaBalanzaBDP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_Inet_Ticket,Decimal)
            If (Original_Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_Inet_Clave,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_Inet_Minutos,Decimal)
            If (Original_GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Cabecera")
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_GUID_Cabecera,Byte())
            End If
            If (Original_GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Descuento")
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_GUID_Descuento,Byte())
            End If
            If (Original_GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Recargo")
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_GUID_Recargo,Byte())
            End If
            If (Original_GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Localizador")
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_GUID_Localizador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_CRC,Integer)
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_SuTurno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_Jalsavelnda,Boolean)
            If (Original_NMT_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NMT_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_NMT_Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_Total_Documento_Divisas_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_Total_Entregado_Divisas_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_Cambio_Divisas_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_Weblink,Boolean)
            If (Original_Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_Inet_Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_Fecha_Sistema,Date)
            Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_NumImpresiones_Comprobante,Integer)
            If (Original_CodigoRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoRecever")
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_CodigoRecever,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_IdWeblink,Integer)
            If (Original_IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdMarketplace")
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_IdMarketplace,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_ControlFiscalIdentificativo,String)
            End If
            If (Original_ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalQR")
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_ControlFiscalQR,String)
            End If
            If (Original_ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_ControlFiscalIdentificativo1,String)
            End If
            If (Original_ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_DocumentoEnviado_WebLink,Boolean)
            If (Original_Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_Email_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_Comanda_Weblink,Integer)
            If (Original_QrRecever Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_QrRecever")
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_QrRecever,String)
            End If
            If (Original_CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoInformativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_CodigoInformativo,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pais_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_Pais_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_AbonoPorTraspasoHotel,Boolean)
            If (Original_Fra_Rectificada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada")
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_Fra_Rectificada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_PaisResidencia_Cliente,Integer)
            If (Original_Serie_Documento_Abonado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Documento_Abonado")
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_Serie_Documento_Abonado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_Numero_Documento_Abonado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_Fecha_Documento_Abonado,Date)
            If (Original_Serie_Documento_Abono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Documento_Abono")
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_Serie_Documento_Abono,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_Numero_Documento_Abono,Decimal)
            Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_Fecha_Documento_Abono,Date)
            Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_Market,Integer)
            If (Original_MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarketName")
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_MarketName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_Codigo_IVA1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_Codigo_IVA2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_Codigo_IVA3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_Codigo_IVA4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_Codigo_IVA5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Original_FacturacionBloqueada,Boolean)
            If (Original_LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyClientId")
            Else
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_LoyaltyClientId,String)
            End If
            If (Original_LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyDiscountsIds")
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_LoyaltyDiscountsIds,String)
            End If
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_VendedorNIF,String)
            End If
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_Nombre_Fiscal_Largo,String)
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
