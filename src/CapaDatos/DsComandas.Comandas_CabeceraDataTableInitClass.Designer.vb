Partial Public Class DsComandas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Comandas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnHora_Apertura = New Global.System.Data.DataColumn("Hora_Apertura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Apertura)
            Me.columnEmpleado_Apertura = New Global.System.Data.DataColumn("Empleado_Apertura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Apertura)
            Me.columnEmpleado_Ultimo = New Global.System.Data.DataColumn("Empleado_Ultimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Ultimo)
            Me.columnRepartidor = New Global.System.Data.DataColumn("Repartidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepartidor)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnCodigo_Cliente_SD = New Global.System.Data.DataColumn("Codigo_Cliente_SD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente_SD)
            Me.columnCodigo_Cliente_Jalterix = New Global.System.Data.DataColumn("Codigo_Cliente_Jalterix", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente_Jalterix)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnSubCliente = New Global.System.Data.DataColumn("SubCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCliente)
            Me.columnNombre_SubCliente = New Global.System.Data.DataColumn("Nombre_SubCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_SubCliente)
            Me.columnCodigo_Zona = New Global.System.Data.DataColumn("Codigo_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Zona)
            Me.columnCodigo_Calle_Entrega = New Global.System.Data.DataColumn("Codigo_Calle_Entrega", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle_Entrega)
            Me.columnDireccion_Entrega = New Global.System.Data.DataColumn("Direccion_Entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Entrega)
            Me.columnNumero_Puerta_Entrega = New Global.System.Data.DataColumn("Numero_Puerta_Entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Puerta_Entrega)
            Me.columnTel_Fijo_Cliente = New Global.System.Data.DataColumn("Tel_Fijo_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo_Cliente)
            Me.columnTel_Movil_Cliente = New Global.System.Data.DataColumn("Tel_Movil_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil_Cliente)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnReferencia_Tickets_Aparcados = New Global.System.Data.DataColumn("Referencia_Tickets_Aparcados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia_Tickets_Aparcados)
            Me.columnNumero_Ticket_Aparcado = New Global.System.Data.DataColumn("Numero_Ticket_Aparcado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ticket_Aparcado)
            Me.columnTaburete = New Global.System.Data.DataColumn("Taburete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaburete)
            Me.columnComentario_Ticket_Aparcado = New Global.System.Data.DataColumn("Comentario_Ticket_Aparcado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Ticket_Aparcado)
            Me.columnTotal_Lineas = New Global.System.Data.DataColumn("Total_Lineas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Lineas)
            Me.columnRecargo_Pct = New Global.System.Data.DataColumn("Recargo_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Pct)
            Me.columnRecargo_Base = New Global.System.Data.DataColumn("Recargo_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Base)
            Me.columnRecargo_Total = New Global.System.Data.DataColumn("Recargo_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Total)
            Me.columnRecargo_De_Pct = New Global.System.Data.DataColumn("Recargo_De_Pct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_De_Pct)
            Me.columnDto_Pct = New Global.System.Data.DataColumn("Dto_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Pct)
            Me.columnDto_Base = New Global.System.Data.DataColumn("Dto_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Base)
            Me.columnDto_Total = New Global.System.Data.DataColumn("Dto_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Total)
            Me.columnDto_De_Pct = New Global.System.Data.DataColumn("Dto_De_Pct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_De_Pct)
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
            Me.columnTotal_Comanda = New Global.System.Data.DataColumn("Total_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Comanda)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnImporte_Entregado = New Global.System.Data.DataColumn("Importe_Entregado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Entregado)
            Me.columnNum_Comanda_Cocina = New Global.System.Data.DataColumn("Num_Comanda_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda_Cocina)
            Me.columnPuntos_Obtenidos = New Global.System.Data.DataColumn("Puntos_Obtenidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Obtenidos)
            Me.columnPuntos_Regalo = New Global.System.Data.DataColumn("Puntos_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalo)
            Me.columnTotal_Bultos = New Global.System.Data.DataColumn("Total_Bultos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Bultos)
            Me.columnTipo_Slip = New Global.System.Data.DataColumn("Tipo_Slip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Slip)
            Me.columnNumero_Slip = New Global.System.Data.DataColumn("Numero_Slip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Slip)
            Me.columnTerminal_Slip = New Global.System.Data.DataColumn("Terminal_Slip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Slip)
            Me.columnNumero_Saltos_Slip = New Global.System.Data.DataColumn("Numero_Saltos_Slip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Saltos_Slip)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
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
            Me.columnLabware = New Global.System.Data.DataColumn("Labware", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabware)
            Me.columnCodigo_Cliente_Pago = New Global.System.Data.DataColumn("Codigo_Cliente_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente_Pago)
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
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnImporteACobrarEnPuntos_SDO = New Global.System.Data.DataColumn("ImporteACobrarEnPuntos_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteACobrarEnPuntos_SDO)
            Me.columnSuTurno = New Global.System.Data.DataColumn("SuTurno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuTurno)
            Me.columnJalsavelnda = New Global.System.Data.DataColumn("Jalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJalsavelnda)
            Me.columnWeblink = New Global.System.Data.DataColumn("Weblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeblink)
            Me.columnInet_Usuario = New Global.System.Data.DataColumn("Inet_Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInet_Usuario)
            Me.columnQueHacerConDescuento = New Global.System.Data.DataColumn("QueHacerConDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQueHacerConDescuento)
            Me.columnTipo_Precio_Comanda = New Global.System.Data.DataColumn("Tipo_Precio_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Comanda)
            Me.columnNumeroReferenciaAnulaciones = New Global.System.Data.DataColumn("NumeroReferenciaAnulaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroReferenciaAnulaciones)
            Me.columnTipo_Comanda_Weblink = New Global.System.Data.DataColumn("Tipo_Comanda_Weblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comanda_Weblink)
            Me.columnIdWeblink = New Global.System.Data.DataColumn("IdWeblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdWeblink)
            Me.columnIdMarketplace = New Global.System.Data.DataColumn("IdMarketplace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMarketplace)
            Me.columnMarket = New Global.System.Data.DataColumn("Market", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarket)
            Me.columnHoraPreparacion = New Global.System.Data.DataColumn("HoraPreparacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraPreparacion)
            Me.columnHoraEjecucion = New Global.System.Data.DataColumn("HoraEjecucion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraEjecucion)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnEmail_Cliente = New Global.System.Data.DataColumn("Email_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Cliente)
            Me.columnCodigoInformativo = New Global.System.Data.DataColumn("CodigoInformativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoInformativo)
            Me.columnProvincia_Cliente = New Global.System.Data.DataColumn("Provincia_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Cliente)
            Me.columnPais_Cliente = New Global.System.Data.DataColumn("Pais_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais_Cliente)
            Me.columnPaisResidencia_Cliente = New Global.System.Data.DataColumn("PaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaisResidencia_Cliente)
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
            Me.columnComandaFacturada_Weblink = New Global.System.Data.DataColumn("ComandaFacturada_Weblink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandaFacturada_Weblink)
            Me.columnLoyaltyClientId = New Global.System.Data.DataColumn("LoyaltyClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyClientId)
            Me.columnLoyaltyDiscountsIds = New Global.System.Data.DataColumn("LoyaltyDiscountsIds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyDiscountsIds)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal}, true))
            Me.columnTipo.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnTurno.AllowDBNull = false
            Me.columnHora_Apertura.AllowDBNull = false
            Me.columnEmpleado_Apertura.AllowDBNull = false
            Me.columnEmpleado_Ultimo.AllowDBNull = false
            Me.columnRepartidor.AllowDBNull = false
            Me.columnComensales.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnCodigo_Cliente_SD.AllowDBNull = false
            Me.columnCodigo_Cliente_Jalterix.AllowDBNull = false
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnSubCliente.AllowDBNull = false
            Me.columnNombre_SubCliente.AllowDBNull = false
            Me.columnNombre_SubCliente.MaxLength = 40
            Me.columnCodigo_Zona.AllowDBNull = false
            Me.columnCodigo_Calle_Entrega.AllowDBNull = false
            Me.columnDireccion_Entrega.AllowDBNull = false
            Me.columnDireccion_Entrega.MaxLength = 40
            Me.columnNumero_Puerta_Entrega.AllowDBNull = false
            Me.columnNumero_Puerta_Entrega.MaxLength = 20
            Me.columnTel_Fijo_Cliente.AllowDBNull = false
            Me.columnTel_Fijo_Cliente.MaxLength = 15
            Me.columnTel_Movil_Cliente.AllowDBNull = false
            Me.columnTel_Movil_Cliente.MaxLength = 15
            Me.columnMesa.AllowDBNull = false
            Me.columnReferencia_Tickets_Aparcados.AllowDBNull = false
            Me.columnNumero_Ticket_Aparcado.AllowDBNull = false
            Me.columnTaburete.AllowDBNull = false
            Me.columnComentario_Ticket_Aparcado.AllowDBNull = false
            Me.columnComentario_Ticket_Aparcado.MaxLength = 40
            Me.columnTotal_Lineas.AllowDBNull = false
            Me.columnRecargo_Pct.AllowDBNull = false
            Me.columnRecargo_Base.AllowDBNull = false
            Me.columnRecargo_Total.AllowDBNull = false
            Me.columnRecargo_De_Pct.AllowDBNull = false
            Me.columnDto_Pct.AllowDBNull = false
            Me.columnDto_Base.AllowDBNull = false
            Me.columnDto_Total.AllowDBNull = false
            Me.columnDto_De_Pct.AllowDBNull = false
            Me.columnBase1.AllowDBNull = false
            Me.columnBase2.AllowDBNull = false
            Me.columnBase3.AllowDBNull = false
            Me.columnBase4.AllowDBNull = false
            Me.columnBase5.AllowDBNull = false
            Me.columnIVA1.AllowDBNull = false
            Me.columnIVA2.AllowDBNull = false
            Me.columnIVA3.AllowDBNull = false
            Me.columnIVA4.AllowDBNull = false
            Me.columnIVA5.AllowDBNull = false
            Me.columnImporte_IVA1.AllowDBNull = false
            Me.columnImporte_IVA2.AllowDBNull = false
            Me.columnImporte_IVA3.AllowDBNull = false
            Me.columnImporte_IVA4.AllowDBNull = false
            Me.columnImporte_IVA5.AllowDBNull = false
            Me.columnTotal_Comanda.AllowDBNull = false
            Me.columnPropina.AllowDBNull = false
            Me.columnTotal_Con_Propina.AllowDBNull = false
            Me.columnIVA_Incluido.AllowDBNull = false
            Me.columnImporte_Entregado.AllowDBNull = false
            Me.columnNum_Comanda_Cocina.AllowDBNull = false
            Me.columnPuntos_Obtenidos.AllowDBNull = false
            Me.columnPuntos_Regalo.AllowDBNull = false
            Me.columnTotal_Bultos.AllowDBNull = false
            Me.columnTipo_Slip.AllowDBNull = false
            Me.columnNumero_Slip.AllowDBNull = false
            Me.columnTerminal_Slip.AllowDBNull = false
            Me.columnNumero_Saltos_Slip.AllowDBNull = false
            Me.columnComprobante_Emitido.AllowDBNull = false
            Me.columnPersonal.AllowDBNull = false
            Me.columnRegalo.AllowDBNull = false
            Me.columnTipo_Vip.AllowDBNull = false
            Me.columnNota_Cabecera1.AllowDBNull = false
            Me.columnNota_Cabecera1.MaxLength = 40
            Me.columnNota_Cabecera2.AllowDBNull = false
            Me.columnNota_Cabecera2.MaxLength = 40
            Me.columnNota_Cabecera3.AllowDBNull = false
            Me.columnNota_Cabecera3.MaxLength = 40
            Me.columnLabware.AllowDBNull = false
            Me.columnCodigo_Cliente_Pago.AllowDBNull = false
            Me.columnInet_Ticket.AllowDBNull = false
            Me.columnInet_Clave.AllowDBNull = false
            Me.columnInet_Clave.MaxLength = 15
            Me.columnInet_Minutos.AllowDBNull = false
            Me.columnGUID_Cabecera.AllowDBNull = false
            Me.columnGUID_Descuento.AllowDBNull = false
            Me.columnGUID_Recargo.AllowDBNull = false
            Me.columnGUID_Localizador.AllowDBNull = false
            Me.columnGUID_Localizador.MaxLength = 20
            Me.columnNum_Impresiones.AllowDBNull = false
            Me.columnImporteACobrarEnPuntos_SDO.AllowDBNull = false
            Me.columnSuTurno.AllowDBNull = false
            Me.columnJalsavelnda.AllowDBNull = false
            Me.columnWeblink.AllowDBNull = false
            Me.columnInet_Usuario.AllowDBNull = false
            Me.columnInet_Usuario.MaxLength = 15
            Me.columnQueHacerConDescuento.AllowDBNull = false
            Me.columnTipo_Precio_Comanda.AllowDBNull = false
            Me.columnNumeroReferenciaAnulaciones.AllowDBNull = false
            Me.columnTipo_Comanda_Weblink.AllowDBNull = false
            Me.columnIdWeblink.AllowDBNull = false
            Me.columnIdMarketplace.AllowDBNull = false
            Me.columnIdMarketplace.MaxLength = 15
            Me.columnMarket.AllowDBNull = false
            Me.columnHoraPreparacion.AllowDBNull = false
            Me.columnHoraEjecucion.AllowDBNull = false
            Me.columnCP_Cliente.AllowDBNull = false
            Me.columnCP_Cliente.MaxLength = 10
            Me.columnPoblacion_Cliente.AllowDBNull = false
            Me.columnPoblacion_Cliente.MaxLength = 40
            Me.columnCIF_Cliente.AllowDBNull = false
            Me.columnCIF_Cliente.MaxLength = 15
            Me.columnEstado.AllowDBNull = false
            Me.columnTipoDocumento_Cliente.AllowDBNull = false
            Me.columnEmail_Cliente.AllowDBNull = false
            Me.columnEmail_Cliente.MaxLength = 60
            Me.columnCodigoInformativo.AllowDBNull = false
            Me.columnCodigoInformativo.MaxLength = 20
            Me.columnProvincia_Cliente.AllowDBNull = false
            Me.columnProvincia_Cliente.MaxLength = 40
            Me.columnPais_Cliente.AllowDBNull = false
            Me.columnPais_Cliente.MaxLength = 40
            Me.columnPaisResidencia_Cliente.AllowDBNull = false
            Me.columnMarketName.AllowDBNull = false
            Me.columnMarketName.MaxLength = 30
            Me.columnCodigo_IVA1.AllowDBNull = false
            Me.columnCodigo_IVA2.AllowDBNull = false
            Me.columnCodigo_IVA3.AllowDBNull = false
            Me.columnCodigo_IVA4.AllowDBNull = false
            Me.columnCodigo_IVA5.AllowDBNull = false
            Me.columnComandaFacturada_Weblink.AllowDBNull = false
            Me.columnLoyaltyClientId.AllowDBNull = false
            Me.columnLoyaltyClientId.MaxLength = 64
            Me.columnLoyaltyDiscountsIds.AllowDBNull = false
            Me.columnLoyaltyDiscountsIds.MaxLength = 1024
            Me.columnNombre_Fiscal_Largo.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.MaxLength = 120
        End Sub
        
    End Class
    
End Class
