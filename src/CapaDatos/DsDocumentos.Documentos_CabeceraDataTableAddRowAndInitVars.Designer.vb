Option Strict Off
Option Explicit On

Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Documentos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Documentos_CabeceraRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_CabeceraRowChanged As Documentos_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_CabeceraRowDeleting As Documentos_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_CabeceraRowDeleted As Documentos_CabeceraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocumentos_CabeceraRow(ByVal row As Documentos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDocumentos_CabeceraRow( _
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
                    ByVal GUID_Cabecera() As [Byte],  _
                    ByVal GUID_Descuento() As [Byte],  _
                    ByVal GUID_Recargo() As [Byte],  _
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
                    ByVal Nombre_Fiscal_Largo As String) As Documentos_CabeceraRow
            Dim rowDocumentos_CabeceraRow As Documentos_CabeceraRow = CType(Me.NewRow,Documentos_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Tipo, Terminal, Fecha, Numero_Documento, Codigo_Cliente, Codigo_Cliente_Jalterix, Nombre_Cliente, Codigo_Calle_Cliente, Direccion_Cliente, Numero_Puerta_Cliente, CP_Cliente, Poblacion_Cliente, Codigo_Zona, Tel_Fijo_Envio, Tel_Movil_Envio, CIF_Cliente, SubCliente, Nombre_SubCliente, Total_Lineas, Recargo_Pct, Recargo_Base, Recargo_Importe, Dto_Pct, Dto_Base, Dto_Importe, IVA1, IVA2, IVA3, IVA4, IVA5, Base1, Base2, Base3, Base4, Base5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Total_Documento, Propina, Total_Con_Propina, IVA_Incluido, Turno, Hora_Apertura, Hora_Cierre, Empleado_Apertura, Empleado_Cierre, Origen_Comanda, Repartidor, Hora_Salida_Repartidor, Hora_Llegada_Repartidor, Num_Comanda_SD, Num_Impresiones, Salon, Mesa, Ticket_Aparcado, Taburete, Comensales, Num_Habitacion_Hotel, Importe_Entregado, Cambio, Pendiente, Num_Comanda_Cocina, Numero_Articulos, Total_Puntos, Total_Puntos_Regalo, Importe_Pago_Puntos, Puntos_Acumulados, Abonado, Facturado, Num_Documento_Facturado, TPV_Documento_Facturado, Fecha_Documento_Facturado, Rectificada, Tipo_Fra_Rectificada, Numero_Fra_Rectificada, Fecha_Fra_Rectificada, Fra_Rectificada_Serie, Personal, Regalo, Tipo_Vip, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, Servicio_Domicilio, Slip, Saldo_Tarjeta, Motivo_Abono, Cerrado_Desde_Handy, Total_PMC, Total_UPC, Referencia_Visa, Codigo_Cliente_Pago, DevoluIVA, DevoluIVA_Id, DevoluIVA_Emitido, CadenaBalanzaBDP, Inet_Ticket, Inet_Clave, Inet_Minutos, GUID_Cabecera, GUID_Descuento, GUID_Recargo, GUID_Localizador, CRC, SuTurno, Jalsavelnda, NMT_Usuario, Total_Documento_Divisas_Gibraltar, Total_Entregado_Divisas_Gibraltar, Cambio_Divisas_Gibraltar, Weblink, Inet_Usuario, Fecha_Sistema, NumImpresiones_Comprobante, CodigoRecever, IdWeblink, IdMarketplace, TipoDocumento_Cliente, ControlFiscalIdentificativo, ControlFiscalQR, ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, DocumentoEnviado_WebLink, Email_Cliente, Comanda_Weblink, QrRecever, CodigoInformativo, Provincia_Cliente, Pais_Cliente, AbonoPorTraspasoHotel, Fra_Rectificada, PaisResidencia_Cliente, Serie_Documento_Abonado, Numero_Documento_Abonado, Fecha_Documento_Abonado, Serie_Documento_Abono, Numero_Documento_Abono, Fecha_Documento_Abono, Market, MarketName, Codigo_IVA1, Codigo_IVA2, Codigo_IVA3, Codigo_IVA4, Codigo_IVA5, FacturacionBloqueada, LoyaltyClientId, LoyaltyDiscountsIds, VendedorNIF, Nombre_Fiscal_Largo}
            rowDocumentos_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentos_CabeceraRow)
            Return rowDocumentos_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNumero(ByVal Serie As String, ByVal Numero As Decimal) As Documentos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Serie, Numero}),Documentos_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Documentos_CabeceraDataTable = CType(MyBase.Clone,Documentos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Documentos_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnCodigo_Cliente_Jalterix = MyBase.Columns("Codigo_Cliente_Jalterix")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCodigo_Calle_Cliente = MyBase.Columns("Codigo_Calle_Cliente")
            Me.columnDireccion_Cliente = MyBase.Columns("Direccion_Cliente")
            Me.columnNumero_Puerta_Cliente = MyBase.Columns("Numero_Puerta_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnCodigo_Zona = MyBase.Columns("Codigo_Zona")
            Me.columnTel_Fijo_Envio = MyBase.Columns("Tel_Fijo_Envio")
            Me.columnTel_Movil_Envio = MyBase.Columns("Tel_Movil_Envio")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnSubCliente = MyBase.Columns("SubCliente")
            Me.columnNombre_SubCliente = MyBase.Columns("Nombre_SubCliente")
            Me.columnTotal_Lineas = MyBase.Columns("Total_Lineas")
            Me.columnRecargo_Pct = MyBase.Columns("Recargo_Pct")
            Me.columnRecargo_Base = MyBase.Columns("Recargo_Base")
            Me.columnRecargo_Importe = MyBase.Columns("Recargo_Importe")
            Me.columnDto_Pct = MyBase.Columns("Dto_Pct")
            Me.columnDto_Base = MyBase.Columns("Dto_Base")
            Me.columnDto_Importe = MyBase.Columns("Dto_Importe")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnHora_Apertura = MyBase.Columns("Hora_Apertura")
            Me.columnHora_Cierre = MyBase.Columns("Hora_Cierre")
            Me.columnEmpleado_Apertura = MyBase.Columns("Empleado_Apertura")
            Me.columnEmpleado_Cierre = MyBase.Columns("Empleado_Cierre")
            Me.columnOrigen_Comanda = MyBase.Columns("Origen_Comanda")
            Me.columnRepartidor = MyBase.Columns("Repartidor")
            Me.columnHora_Salida_Repartidor = MyBase.Columns("Hora_Salida_Repartidor")
            Me.columnHora_Llegada_Repartidor = MyBase.Columns("Hora_Llegada_Repartidor")
            Me.columnNum_Comanda_SD = MyBase.Columns("Num_Comanda_SD")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTicket_Aparcado = MyBase.Columns("Ticket_Aparcado")
            Me.columnTaburete = MyBase.Columns("Taburete")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnNum_Habitacion_Hotel = MyBase.Columns("Num_Habitacion_Hotel")
            Me.columnImporte_Entregado = MyBase.Columns("Importe_Entregado")
            Me.columnCambio = MyBase.Columns("Cambio")
            Me.columnPendiente = MyBase.Columns("Pendiente")
            Me.columnNum_Comanda_Cocina = MyBase.Columns("Num_Comanda_Cocina")
            Me.columnNumero_Articulos = MyBase.Columns("Numero_Articulos")
            Me.columnTotal_Puntos = MyBase.Columns("Total_Puntos")
            Me.columnTotal_Puntos_Regalo = MyBase.Columns("Total_Puntos_Regalo")
            Me.columnImporte_Pago_Puntos = MyBase.Columns("Importe_Pago_Puntos")
            Me.columnPuntos_Acumulados = MyBase.Columns("Puntos_Acumulados")
            Me.columnAbonado = MyBase.Columns("Abonado")
            Me.columnFacturado = MyBase.Columns("Facturado")
            Me.columnNum_Documento_Facturado = MyBase.Columns("Num_Documento_Facturado")
            Me.columnTPV_Documento_Facturado = MyBase.Columns("TPV_Documento_Facturado")
            Me.columnFecha_Documento_Facturado = MyBase.Columns("Fecha_Documento_Facturado")
            Me.columnRectificada = MyBase.Columns("Rectificada")
            Me.columnTipo_Fra_Rectificada = MyBase.Columns("Tipo_Fra_Rectificada")
            Me.columnNumero_Fra_Rectificada = MyBase.Columns("Numero_Fra_Rectificada")
            Me.columnFecha_Fra_Rectificada = MyBase.Columns("Fecha_Fra_Rectificada")
            Me.columnFra_Rectificada_Serie = MyBase.Columns("Fra_Rectificada_Serie")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnRegalo = MyBase.Columns("Regalo")
            Me.columnTipo_Vip = MyBase.Columns("Tipo_Vip")
            Me.columnNota_Cabecera1 = MyBase.Columns("Nota_Cabecera1")
            Me.columnNota_Cabecera2 = MyBase.Columns("Nota_Cabecera2")
            Me.columnNota_Cabecera3 = MyBase.Columns("Nota_Cabecera3")
            Me.columnServicio_Domicilio = MyBase.Columns("Servicio_Domicilio")
            Me.columnSlip = MyBase.Columns("Slip")
            Me.columnSaldo_Tarjeta = MyBase.Columns("Saldo_Tarjeta")
            Me.columnMotivo_Abono = MyBase.Columns("Motivo_Abono")
            Me.columnCerrado_Desde_Handy = MyBase.Columns("Cerrado_Desde_Handy")
            Me.columnTotal_PMC = MyBase.Columns("Total_PMC")
            Me.columnTotal_UPC = MyBase.Columns("Total_UPC")
            Me.columnReferencia_Visa = MyBase.Columns("Referencia_Visa")
            Me.columnCodigo_Cliente_Pago = MyBase.Columns("Codigo_Cliente_Pago")
            Me.columnDevoluIVA = MyBase.Columns("DevoluIVA")
            Me.columnDevoluIVA_Id = MyBase.Columns("DevoluIVA_Id")
            Me.columnDevoluIVA_Emitido = MyBase.Columns("DevoluIVA_Emitido")
            Me.columnCadenaBalanzaBDP = MyBase.Columns("CadenaBalanzaBDP")
            Me.columnInet_Ticket = MyBase.Columns("Inet_Ticket")
            Me.columnInet_Clave = MyBase.Columns("Inet_Clave")
            Me.columnInet_Minutos = MyBase.Columns("Inet_Minutos")
            Me.columnGUID_Cabecera = MyBase.Columns("GUID_Cabecera")
            Me.columnGUID_Descuento = MyBase.Columns("GUID_Descuento")
            Me.columnGUID_Recargo = MyBase.Columns("GUID_Recargo")
            Me.columnGUID_Localizador = MyBase.Columns("GUID_Localizador")
            Me.columnCRC = MyBase.Columns("CRC")
            Me.columnSuTurno = MyBase.Columns("SuTurno")
            Me.columnJalsavelnda = MyBase.Columns("Jalsavelnda")
            Me.columnNMT_Usuario = MyBase.Columns("NMT_Usuario")
            Me.columnTotal_Documento_Divisas_Gibraltar = MyBase.Columns("Total_Documento_Divisas_Gibraltar")
            Me.columnTotal_Entregado_Divisas_Gibraltar = MyBase.Columns("Total_Entregado_Divisas_Gibraltar")
            Me.columnCambio_Divisas_Gibraltar = MyBase.Columns("Cambio_Divisas_Gibraltar")
            Me.columnWeblink = MyBase.Columns("Weblink")
            Me.columnInet_Usuario = MyBase.Columns("Inet_Usuario")
            Me.columnFecha_Sistema = MyBase.Columns("Fecha_Sistema")
            Me.columnNumImpresiones_Comprobante = MyBase.Columns("NumImpresiones_Comprobante")
            Me.columnCodigoRecever = MyBase.Columns("CodigoRecever")
            Me.columnIdWeblink = MyBase.Columns("IdWeblink")
            Me.columnIdMarketplace = MyBase.Columns("IdMarketplace")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnControlFiscalIdentificativo = MyBase.Columns("ControlFiscalIdentificativo")
            Me.columnControlFiscalQR = MyBase.Columns("ControlFiscalQR")
            Me.columnControlFiscalIdentificativo1 = MyBase.Columns("ControlFiscalIdentificativo1")
            Me.columnControlFiscalIdentificativo2 = MyBase.Columns("ControlFiscalIdentificativo2")
            Me.columnDocumentoEnviado_WebLink = MyBase.Columns("DocumentoEnviado_WebLink")
            Me.columnEmail_Cliente = MyBase.Columns("Email_Cliente")
            Me.columnComanda_Weblink = MyBase.Columns("Comanda_Weblink")
            Me.columnQrRecever = MyBase.Columns("QrRecever")
            Me.columnCodigoInformativo = MyBase.Columns("CodigoInformativo")
            Me.columnProvincia_Cliente = MyBase.Columns("Provincia_Cliente")
            Me.columnPais_Cliente = MyBase.Columns("Pais_Cliente")
            Me.columnAbonoPorTraspasoHotel = MyBase.Columns("AbonoPorTraspasoHotel")
            Me.columnFra_Rectificada = MyBase.Columns("Fra_Rectificada")
            Me.columnPaisResidencia_Cliente = MyBase.Columns("PaisResidencia_Cliente")
            Me.columnSerie_Documento_Abonado = MyBase.Columns("Serie_Documento_Abonado")
            Me.columnNumero_Documento_Abonado = MyBase.Columns("Numero_Documento_Abonado")
            Me.columnFecha_Documento_Abonado = MyBase.Columns("Fecha_Documento_Abonado")
            Me.columnSerie_Documento_Abono = MyBase.Columns("Serie_Documento_Abono")
            Me.columnNumero_Documento_Abono = MyBase.Columns("Numero_Documento_Abono")
            Me.columnFecha_Documento_Abono = MyBase.Columns("Fecha_Documento_Abono")
            Me.columnMarket = MyBase.Columns("Market")
            Me.columnMarketName = MyBase.Columns("MarketName")
            Me.columnCodigo_IVA1 = MyBase.Columns("Codigo_IVA1")
            Me.columnCodigo_IVA2 = MyBase.Columns("Codigo_IVA2")
            Me.columnCodigo_IVA3 = MyBase.Columns("Codigo_IVA3")
            Me.columnCodigo_IVA4 = MyBase.Columns("Codigo_IVA4")
            Me.columnCodigo_IVA5 = MyBase.Columns("Codigo_IVA5")
            Me.columnFacturacionBloqueada = MyBase.Columns("FacturacionBloqueada")
            Me.columnLoyaltyClientId = MyBase.Columns("LoyaltyClientId")
            Me.columnLoyaltyDiscountsIds = MyBase.Columns("LoyaltyDiscountsIds")
            Me.columnVendedorNIF = MyBase.Columns("VendedorNIF")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
        End Sub
        
    End Class
    
End Class
