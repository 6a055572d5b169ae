Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Documentos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Documentos_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnCodigo_Cliente_Jalterix = New Global.System.Data.DataColumn("Codigo_Cliente_Jalterix", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente_Jalterix)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCodigo_Calle_Cliente = New Global.System.Data.DataColumn("Codigo_Calle_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle_Cliente)
            Me.columnDireccion_Cliente = New Global.System.Data.DataColumn("Direccion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Cliente)
            Me.columnNumero_Puerta_Cliente = New Global.System.Data.DataColumn("Numero_Puerta_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Puerta_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnCodigo_Zona = New Global.System.Data.DataColumn("Codigo_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Zona)
            Me.columnTel_Fijo_Envio = New Global.System.Data.DataColumn("Tel_Fijo_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo_Envio)
            Me.columnTel_Movil_Envio = New Global.System.Data.DataColumn("Tel_Movil_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil_Envio)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnSubCliente = New Global.System.Data.DataColumn("SubCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCliente)
            Me.columnNombre_SubCliente = New Global.System.Data.DataColumn("Nombre_SubCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_SubCliente)
            Me.columnTotal_Lineas = New Global.System.Data.DataColumn("Total_Lineas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Lineas)
            Me.columnRecargo_Pct = New Global.System.Data.DataColumn("Recargo_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Pct)
            Me.columnRecargo_Base = New Global.System.Data.DataColumn("Recargo_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Base)
            Me.columnRecargo_Importe = New Global.System.Data.DataColumn("Recargo_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Importe)
            Me.columnDto_Pct = New Global.System.Data.DataColumn("Dto_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Pct)
            Me.columnDto_Base = New Global.System.Data.DataColumn("Dto_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Base)
            Me.columnDto_Importe = New Global.System.Data.DataColumn("Dto_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Importe)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnHora_Apertura = New Global.System.Data.DataColumn("Hora_Apertura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Apertura)
            Me.columnHora_Cierre = New Global.System.Data.DataColumn("Hora_Cierre", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Cierre)
            Me.columnEmpleado_Apertura = New Global.System.Data.DataColumn("Empleado_Apertura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Apertura)
            Me.columnEmpleado_Cierre = New Global.System.Data.DataColumn("Empleado_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre)
            Me.columnOrigen_Comanda = New Global.System.Data.DataColumn("Origen_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigen_Comanda)
            Me.columnRepartidor = New Global.System.Data.DataColumn("Repartidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepartidor)
            Me.columnHora_Salida_Repartidor = New Global.System.Data.DataColumn("Hora_Salida_Repartidor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Salida_Repartidor)
            Me.columnHora_Llegada_Repartidor = New Global.System.Data.DataColumn("Hora_Llegada_Repartidor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Llegada_Repartidor)
            Me.columnNum_Comanda_SD = New Global.System.Data.DataColumn("Num_Comanda_SD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda_SD)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTicket_Aparcado = New Global.System.Data.DataColumn("Ticket_Aparcado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicket_Aparcado)
            Me.columnTaburete = New Global.System.Data.DataColumn("Taburete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaburete)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnNum_Habitacion_Hotel = New Global.System.Data.DataColumn("Num_Habitacion_Hotel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Habitacion_Hotel)
            Me.columnImporte_Entregado = New Global.System.Data.DataColumn("Importe_Entregado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Entregado)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.columnPendiente = New Global.System.Data.DataColumn("Pendiente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendiente)
            Me.columnNum_Comanda_Cocina = New Global.System.Data.DataColumn("Num_Comanda_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda_Cocina)
            Me.columnNumero_Articulos = New Global.System.Data.DataColumn("Numero_Articulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Articulos)
            Me.columnTotal_Puntos = New Global.System.Data.DataColumn("Total_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Puntos)
            Me.columnTotal_Puntos_Regalo = New Global.System.Data.DataColumn("Total_Puntos_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Puntos_Regalo)
            Me.columnImporte_Pago_Puntos = New Global.System.Data.DataColumn("Importe_Pago_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pago_Puntos)
            Me.columnPuntos_Acumulados = New Global.System.Data.DataColumn("Puntos_Acumulados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Acumulados)
            Me.columnAbonado = New Global.System.Data.DataColumn("Abonado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbonado)
            Me.columnFacturado = New Global.System.Data.DataColumn("Facturado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturado)
            Me.columnNum_Documento_Facturado = New Global.System.Data.DataColumn("Num_Documento_Facturado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Documento_Facturado)
            Me.columnTPV_Documento_Facturado = New Global.System.Data.DataColumn("TPV_Documento_Facturado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTPV_Documento_Facturado)
            Me.columnFecha_Documento_Facturado = New Global.System.Data.DataColumn("Fecha_Documento_Facturado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Documento_Facturado)
            Me.columnRectificada = New Global.System.Data.DataColumn("Rectificada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRectificada)
            Me.columnTipo_Fra_Rectificada = New Global.System.Data.DataColumn("Tipo_Fra_Rectificada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Fra_Rectificada)
            Me.columnNumero_Fra_Rectificada = New Global.System.Data.DataColumn("Numero_Fra_Rectificada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Fra_Rectificada)
            Me.columnFecha_Fra_Rectificada = New Global.System.Data.DataColumn("Fecha_Fra_Rectificada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Fra_Rectificada)
            Me.columnFra_Rectificada_Serie = New Global.System.Data.DataColumn("Fra_Rectificada_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada_Serie)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnRegalo = New Global.System.Data.DataColumn("Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegalo)
            Me.columnTipo_Vip = New Global.System.Data.DataColumn("Tipo_Vip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Vip)
            Me.columnNota_Cabecera1 = New Global.System.Data.DataColumn("Nota_Cabecera1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera1)
            Me.columnNota_Cabecera2 = New Global.System.Data.DataColumn("Nota_Cabecera2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera2)
            Me.columnNota_Cabecera3 = New Global.System.Data.DataColumn("Nota_Cabecera3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera3)
            Me.columnServicio_Domicilio = New Global.System.Data.DataColumn("Servicio_Domicilio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicio_Domicilio)
            Me.columnSlip = New Global.System.Data.DataColumn("Slip", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlip)
            Me.columnSaldo_Tarjeta = New Global.System.Data.DataColumn("Saldo_Tarjeta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo_Tarjeta)
            Me.columnMotivo_Abono = New Global.System.Data.DataColumn("Motivo_Abono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Abono)
            Me.columnCerrado_Desde_Handy = New Global.System.Data.DataColumn("Cerrado_Desde_Handy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrado_Desde_Handy)
            Me.columnTotal_PMC = New Global.System.Data.DataColumn("Total_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_PMC)
            Me.columnTotal_UPC = New Global.System.Data.DataColumn("Total_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_UPC)
            Me.columnReferencia_Visa = New Global.System.Data.DataColumn("Referencia_Visa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia_Visa)
            Me.columnCodigo_Cliente_Pago = New Global.System.Data.DataColumn("Codigo_Cliente_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente_Pago)
            Me.columnDevoluIVA = New Global.System.Data.DataColumn("DevoluIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevoluIVA)
            Me.columnDevoluIVA_Id = New Global.System.Data.DataColumn("DevoluIVA_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevoluIVA_Id)
            Me.columnDevoluIVA_Emitido = New Global.System.Data.DataColumn("DevoluIVA_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevoluIVA_Emitido)
            Me.columnCadenaBalanzaBDP = New Global.System.Data.DataColumn("CadenaBalanzaBDP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaBalanzaBDP)
            Me.columnInet_Ticket = New Global.System.Data.DataColumn("Inet_Ticket", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInet_Ticket)
            Me.columnInet_Clave = New Global.System.Data.DataColumn("Inet_Clave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInet_Clave)
            Me.columnInet_Minutos = New Global.System.Data.DataColumn("Inet_Minutos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInet_Minutos)
            Me.columnGUID_Cabecera = New Global.System.Data.DataColumn("GUID_Cabecera", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Cabecera)
            Me.columnGUID_Descuento = New Global.System.Data.DataColumn("GUID_Descuento", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Descuento)
            Me.columnGUID_Recargo = New Global.System.Data.DataColumn("GUID_Recargo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Recargo)
            Me.columnGUID_Localizador = New Global.System.Data.DataColumn("GUID_Localizador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Localizador)
            Me.columnCRC = New Global.System.Data.DataColumn("CRC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRC)
            Me.columnSuTurno = New Global.System.Data.DataColumn("SuTurno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuTurno)
            Me.columnJalsavelnda = New Global.System.Data.DataColumn("Jalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJalsavelnda)
            Me.columnNMT_Usuario = New Global.System.Data.DataColumn("NMT_Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMT_Usuario)
            Me.columnTotal_Documento_Divisas_Gibraltar = New Global.System.Data.DataColumn("Total_Documento_Divisas_Gibraltar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento_Divisas_Gibraltar)
            Me.columnTotal_Entregado_Divisas_Gibraltar = New Global.System.Data.DataColumn("Total_Entregado_Divisas_Gibraltar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Entregado_Divisas_Gibraltar)
            Me.columnCambio_Divisas_Gibraltar = New Global.System.Data.DataColumn("Cambio_Divisas_Gibraltar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio_Divisas_Gibraltar)
            Me.columnWeblink = New Global.System.Data.DataColumn("Weblink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeblink)
            Me.columnInet_Usuario = New Global.System.Data.DataColumn("Inet_Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInet_Usuario)
            Me.columnFecha_Sistema = New Global.System.Data.DataColumn("Fecha_Sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Sistema)
            Me.columnNumImpresiones_Comprobante = New Global.System.Data.DataColumn("NumImpresiones_Comprobante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumImpresiones_Comprobante)
            Me.columnCodigoRecever = New Global.System.Data.DataColumn("CodigoRecever", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoRecever)
            Me.columnIdWeblink = New Global.System.Data.DataColumn("IdWeblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdWeblink)
            Me.columnIdMarketplace = New Global.System.Data.DataColumn("IdMarketplace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMarketplace)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnControlFiscalIdentificativo = New Global.System.Data.DataColumn("ControlFiscalIdentificativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo)
            Me.columnControlFiscalQR = New Global.System.Data.DataColumn("ControlFiscalQR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalQR)
            Me.columnControlFiscalIdentificativo1 = New Global.System.Data.DataColumn("ControlFiscalIdentificativo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo1)
            Me.columnControlFiscalIdentificativo2 = New Global.System.Data.DataColumn("ControlFiscalIdentificativo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo2)
            Me.columnDocumentoEnviado_WebLink = New Global.System.Data.DataColumn("DocumentoEnviado_WebLink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoEnviado_WebLink)
            Me.columnEmail_Cliente = New Global.System.Data.DataColumn("Email_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Cliente)
            Me.columnComanda_Weblink = New Global.System.Data.DataColumn("Comanda_Weblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComanda_Weblink)
            Me.columnQrRecever = New Global.System.Data.DataColumn("QrRecever", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQrRecever)
            Me.columnCodigoInformativo = New Global.System.Data.DataColumn("CodigoInformativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoInformativo)
            Me.columnProvincia_Cliente = New Global.System.Data.DataColumn("Provincia_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Cliente)
            Me.columnPais_Cliente = New Global.System.Data.DataColumn("Pais_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais_Cliente)
            Me.columnAbonoPorTraspasoHotel = New Global.System.Data.DataColumn("AbonoPorTraspasoHotel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbonoPorTraspasoHotel)
            Me.columnFra_Rectificada = New Global.System.Data.DataColumn("Fra_Rectificada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada)
            Me.columnPaisResidencia_Cliente = New Global.System.Data.DataColumn("PaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaisResidencia_Cliente)
            Me.columnSerie_Documento_Abonado = New Global.System.Data.DataColumn("Serie_Documento_Abonado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Documento_Abonado)
            Me.columnNumero_Documento_Abonado = New Global.System.Data.DataColumn("Numero_Documento_Abonado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento_Abonado)
            Me.columnFecha_Documento_Abonado = New Global.System.Data.DataColumn("Fecha_Documento_Abonado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Documento_Abonado)
            Me.columnSerie_Documento_Abono = New Global.System.Data.DataColumn("Serie_Documento_Abono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Documento_Abono)
            Me.columnNumero_Documento_Abono = New Global.System.Data.DataColumn("Numero_Documento_Abono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento_Abono)
            Me.columnFecha_Documento_Abono = New Global.System.Data.DataColumn("Fecha_Documento_Abono", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Documento_Abono)
            Me.columnMarket = New Global.System.Data.DataColumn("Market", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarket)
            Me.columnMarketName = New Global.System.Data.DataColumn("MarketName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketName)
            Me.columnCodigo_IVA1 = New Global.System.Data.DataColumn("Codigo_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA1)
            Me.columnCodigo_IVA2 = New Global.System.Data.DataColumn("Codigo_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA2)
            Me.columnCodigo_IVA3 = New Global.System.Data.DataColumn("Codigo_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA3)
            Me.columnCodigo_IVA4 = New Global.System.Data.DataColumn("Codigo_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA4)
            Me.columnCodigo_IVA5 = New Global.System.Data.DataColumn("Codigo_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA5)
            Me.columnFacturacionBloqueada = New Global.System.Data.DataColumn("FacturacionBloqueada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturacionBloqueada)
            Me.columnLoyaltyClientId = New Global.System.Data.DataColumn("LoyaltyClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyClientId)
            Me.columnLoyaltyDiscountsIds = New Global.System.Data.DataColumn("LoyaltyDiscountsIds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyDiscountsIds)
            Me.columnVendedorNIF = New Global.System.Data.DataColumn("VendedorNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorNIF)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNumero}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 10
            Me.columnNumero.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnNumero_Documento.AllowDBNull = false
            Me.columnNumero_Documento.MaxLength = 20
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnCodigo_Cliente_Jalterix.AllowDBNull = false
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnCodigo_Calle_Cliente.AllowDBNull = false
            Me.columnDireccion_Cliente.AllowDBNull = false
            Me.columnDireccion_Cliente.MaxLength = 40
            Me.columnNumero_Puerta_Cliente.AllowDBNull = false
            Me.columnNumero_Puerta_Cliente.MaxLength = 20
            Me.columnCP_Cliente.AllowDBNull = false
            Me.columnCP_Cliente.MaxLength = 10
            Me.columnPoblacion_Cliente.AllowDBNull = false
            Me.columnPoblacion_Cliente.MaxLength = 40
            Me.columnCodigo_Zona.AllowDBNull = false
            Me.columnTel_Fijo_Envio.AllowDBNull = false
            Me.columnTel_Fijo_Envio.MaxLength = 15
            Me.columnTel_Movil_Envio.AllowDBNull = false
            Me.columnTel_Movil_Envio.MaxLength = 15
            Me.columnCIF_Cliente.AllowDBNull = false
            Me.columnCIF_Cliente.MaxLength = 15
            Me.columnSubCliente.AllowDBNull = false
            Me.columnNombre_SubCliente.AllowDBNull = false
            Me.columnNombre_SubCliente.MaxLength = 40
            Me.columnTotal_Lineas.AllowDBNull = false
            Me.columnRecargo_Pct.AllowDBNull = false
            Me.columnRecargo_Base.AllowDBNull = false
            Me.columnRecargo_Importe.AllowDBNull = false
            Me.columnDto_Pct.AllowDBNull = false
            Me.columnDto_Base.AllowDBNull = false
            Me.columnDto_Importe.AllowDBNull = false
            Me.columnIVA1.AllowDBNull = false
            Me.columnIVA2.AllowDBNull = false
            Me.columnIVA3.AllowDBNull = false
            Me.columnIVA4.AllowDBNull = false
            Me.columnIVA5.AllowDBNull = false
            Me.columnBase1.AllowDBNull = false
            Me.columnBase2.AllowDBNull = false
            Me.columnBase3.AllowDBNull = false
            Me.columnBase4.AllowDBNull = false
            Me.columnBase5.AllowDBNull = false
            Me.columnImporte_IVA1.AllowDBNull = false
            Me.columnImporte_IVA2.AllowDBNull = false
            Me.columnImporte_IVA3.AllowDBNull = false
            Me.columnImporte_IVA4.AllowDBNull = false
            Me.columnImporte_IVA5.AllowDBNull = false
            Me.columnTotal_Documento.AllowDBNull = false
            Me.columnPropina.AllowDBNull = false
            Me.columnTotal_Con_Propina.AllowDBNull = false
            Me.columnIVA_Incluido.AllowDBNull = false
            Me.columnTurno.AllowDBNull = false
            Me.columnHora_Apertura.AllowDBNull = false
            Me.columnHora_Cierre.AllowDBNull = false
            Me.columnEmpleado_Apertura.AllowDBNull = false
            Me.columnEmpleado_Cierre.AllowDBNull = false
            Me.columnOrigen_Comanda.AllowDBNull = false
            Me.columnRepartidor.AllowDBNull = false
            Me.columnHora_Salida_Repartidor.AllowDBNull = false
            Me.columnHora_Llegada_Repartidor.AllowDBNull = false
            Me.columnNum_Comanda_SD.AllowDBNull = false
            Me.columnNum_Impresiones.AllowDBNull = false
            Me.columnSalon.AllowDBNull = false
            Me.columnMesa.AllowDBNull = false
            Me.columnTicket_Aparcado.AllowDBNull = false
            Me.columnTaburete.AllowDBNull = false
            Me.columnComensales.AllowDBNull = false
            Me.columnNum_Habitacion_Hotel.AllowDBNull = false
            Me.columnNum_Habitacion_Hotel.MaxLength = 4
            Me.columnImporte_Entregado.AllowDBNull = false
            Me.columnCambio.AllowDBNull = false
            Me.columnPendiente.AllowDBNull = false
            Me.columnNum_Comanda_Cocina.AllowDBNull = false
            Me.columnNumero_Articulos.AllowDBNull = false
            Me.columnTotal_Puntos.AllowDBNull = false
            Me.columnTotal_Puntos_Regalo.AllowDBNull = false
            Me.columnImporte_Pago_Puntos.AllowDBNull = false
            Me.columnPuntos_Acumulados.AllowDBNull = false
            Me.columnAbonado.AllowDBNull = false
            Me.columnFacturado.AllowDBNull = false
            Me.columnNum_Documento_Facturado.AllowDBNull = false
            Me.columnTPV_Documento_Facturado.AllowDBNull = false
            Me.columnFecha_Documento_Facturado.AllowDBNull = false
            Me.columnRectificada.AllowDBNull = false
            Me.columnTipo_Fra_Rectificada.AllowDBNull = false
            Me.columnNumero_Fra_Rectificada.AllowDBNull = false
            Me.columnFecha_Fra_Rectificada.AllowDBNull = false
            Me.columnFra_Rectificada_Serie.AllowDBNull = false
            Me.columnFra_Rectificada_Serie.MaxLength = 10
            Me.columnPersonal.AllowDBNull = false
            Me.columnRegalo.AllowDBNull = false
            Me.columnTipo_Vip.AllowDBNull = false
            Me.columnNota_Cabecera1.AllowDBNull = false
            Me.columnNota_Cabecera1.MaxLength = 40
            Me.columnNota_Cabecera2.AllowDBNull = false
            Me.columnNota_Cabecera2.MaxLength = 40
            Me.columnNota_Cabecera3.AllowDBNull = false
            Me.columnNota_Cabecera3.MaxLength = 40
            Me.columnServicio_Domicilio.AllowDBNull = false
            Me.columnSlip.AllowDBNull = false
            Me.columnSaldo_Tarjeta.AllowDBNull = false
            Me.columnMotivo_Abono.AllowDBNull = false
            Me.columnMotivo_Abono.MaxLength = 40
            Me.columnCerrado_Desde_Handy.AllowDBNull = false
            Me.columnTotal_PMC.AllowDBNull = false
            Me.columnTotal_UPC.AllowDBNull = false
            Me.columnReferencia_Visa.AllowDBNull = false
            Me.columnReferencia_Visa.MaxLength = 84
            Me.columnCodigo_Cliente_Pago.AllowDBNull = false
            Me.columnDevoluIVA.AllowDBNull = false
            Me.columnDevoluIVA_Id.AllowDBNull = false
            Me.columnDevoluIVA_Id.MaxLength = 45
            Me.columnDevoluIVA_Emitido.AllowDBNull = false
            Me.columnCadenaBalanzaBDP.AllowDBNull = false
            Me.columnCadenaBalanzaBDP.MaxLength = 20
            Me.columnInet_Ticket.AllowDBNull = false
            Me.columnInet_Clave.AllowDBNull = false
            Me.columnInet_Clave.MaxLength = 15
            Me.columnInet_Minutos.AllowDBNull = false
            Me.columnGUID_Cabecera.AllowDBNull = false
            Me.columnGUID_Descuento.AllowDBNull = false
            Me.columnGUID_Recargo.AllowDBNull = false
            Me.columnGUID_Localizador.AllowDBNull = false
            Me.columnGUID_Localizador.MaxLength = 20
            Me.columnCRC.AllowDBNull = false
            Me.columnSuTurno.AllowDBNull = false
            Me.columnJalsavelnda.AllowDBNull = false
            Me.columnNMT_Usuario.AllowDBNull = false
            Me.columnNMT_Usuario.MaxLength = 64
            Me.columnTotal_Documento_Divisas_Gibraltar.AllowDBNull = false
            Me.columnTotal_Entregado_Divisas_Gibraltar.AllowDBNull = false
            Me.columnCambio_Divisas_Gibraltar.AllowDBNull = false
            Me.columnWeblink.AllowDBNull = false
            Me.columnInet_Usuario.AllowDBNull = false
            Me.columnInet_Usuario.MaxLength = 15
            Me.columnFecha_Sistema.AllowDBNull = false
            Me.columnNumImpresiones_Comprobante.AllowDBNull = false
            Me.columnCodigoRecever.AllowDBNull = false
            Me.columnCodigoRecever.MaxLength = 60
            Me.columnIdWeblink.AllowDBNull = false
            Me.columnIdMarketplace.AllowDBNull = false
            Me.columnIdMarketplace.MaxLength = 15
            Me.columnTipoDocumento_Cliente.AllowDBNull = false
            Me.columnControlFiscalIdentificativo.AllowDBNull = false
            Me.columnControlFiscalIdentificativo.MaxLength = 100
            Me.columnControlFiscalQR.AllowDBNull = false
            Me.columnControlFiscalQR.MaxLength = 200
            Me.columnControlFiscalIdentificativo1.AllowDBNull = false
            Me.columnControlFiscalIdentificativo1.MaxLength = 50
            Me.columnControlFiscalIdentificativo2.AllowDBNull = false
            Me.columnControlFiscalIdentificativo2.MaxLength = 50
            Me.columnDocumentoEnviado_WebLink.AllowDBNull = false
            Me.columnEmail_Cliente.AllowDBNull = false
            Me.columnEmail_Cliente.MaxLength = 60
            Me.columnComanda_Weblink.AllowDBNull = false
            Me.columnQrRecever.AllowDBNull = false
            Me.columnQrRecever.MaxLength = 30
            Me.columnCodigoInformativo.AllowDBNull = false
            Me.columnCodigoInformativo.MaxLength = 20
            Me.columnProvincia_Cliente.AllowDBNull = false
            Me.columnProvincia_Cliente.MaxLength = 40
            Me.columnPais_Cliente.AllowDBNull = false
            Me.columnPais_Cliente.MaxLength = 40
            Me.columnAbonoPorTraspasoHotel.AllowDBNull = false
            Me.columnFra_Rectificada.AllowDBNull = false
            Me.columnFra_Rectificada.MaxLength = 20
            Me.columnPaisResidencia_Cliente.AllowDBNull = false
            Me.columnSerie_Documento_Abonado.AllowDBNull = false
            Me.columnSerie_Documento_Abonado.MaxLength = 10
            Me.columnNumero_Documento_Abonado.AllowDBNull = false
            Me.columnFecha_Documento_Abonado.AllowDBNull = false
            Me.columnSerie_Documento_Abono.AllowDBNull = false
            Me.columnSerie_Documento_Abono.MaxLength = 10
            Me.columnNumero_Documento_Abono.AllowDBNull = false
            Me.columnFecha_Documento_Abono.AllowDBNull = false
            Me.columnMarket.AllowDBNull = false
            Me.columnMarketName.AllowDBNull = false
            Me.columnMarketName.MaxLength = 30
            Me.columnCodigo_IVA1.AllowDBNull = false
            Me.columnCodigo_IVA2.AllowDBNull = false
            Me.columnCodigo_IVA3.AllowDBNull = false
            Me.columnCodigo_IVA4.AllowDBNull = false
            Me.columnCodigo_IVA5.AllowDBNull = false
            Me.columnFacturacionBloqueada.AllowDBNull = false
            Me.columnLoyaltyClientId.AllowDBNull = false
            Me.columnLoyaltyClientId.MaxLength = 128
            Me.columnLoyaltyDiscountsIds.AllowDBNull = false
            Me.columnLoyaltyDiscountsIds.MaxLength = 128
            Me.columnVendedorNIF.AllowDBNull = false
            Me.columnVendedorNIF.MaxLength = 25
            Me.columnNombre_Fiscal_Largo.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.MaxLength = 120
        End Sub
        
    End Class
    
End Class
