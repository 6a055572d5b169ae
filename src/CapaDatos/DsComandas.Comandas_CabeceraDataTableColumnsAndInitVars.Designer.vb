Option Strict Off
Option Explicit On

Partial Public Class DsComandas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Comandas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_CabeceraRow)
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnSalon_Barra As Global.System.Data.DataColumn
        
        Private columnNumero_Referencia As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnTurno As Global.System.Data.DataColumn
        
        Private columnHora_Apertura As Global.System.Data.DataColumn
        
        Private columnEmpleado_Apertura As Global.System.Data.DataColumn
        
        Private columnEmpleado_Ultimo As Global.System.Data.DataColumn
        
        Private columnRepartidor As Global.System.Data.DataColumn
        
        Private columnComensales As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente_SD As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente_Jalterix As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnSubCliente As Global.System.Data.DataColumn
        
        Private columnNombre_SubCliente As Global.System.Data.DataColumn
        
        Private columnCodigo_Zona As Global.System.Data.DataColumn
        
        Private columnCodigo_Calle_Entrega As Global.System.Data.DataColumn
        
        Private columnDireccion_Entrega As Global.System.Data.DataColumn
        
        Private columnNumero_Puerta_Entrega As Global.System.Data.DataColumn
        
        Private columnTel_Fijo_Cliente As Global.System.Data.DataColumn
        
        Private columnTel_Movil_Cliente As Global.System.Data.DataColumn
        
        Private columnMesa As Global.System.Data.DataColumn
        
        Private columnReferencia_Tickets_Aparcados As Global.System.Data.DataColumn
        
        Private columnNumero_Ticket_Aparcado As Global.System.Data.DataColumn
        
        Private columnTaburete As Global.System.Data.DataColumn
        
        Private columnComentario_Ticket_Aparcado As Global.System.Data.DataColumn
        
        Private columnTotal_Lineas As Global.System.Data.DataColumn
        
        Private columnRecargo_Pct As Global.System.Data.DataColumn
        
        Private columnRecargo_Base As Global.System.Data.DataColumn
        
        Private columnRecargo_Total As Global.System.Data.DataColumn
        
        Private columnRecargo_De_Pct As Global.System.Data.DataColumn
        
        Private columnDto_Pct As Global.System.Data.DataColumn
        
        Private columnDto_Base As Global.System.Data.DataColumn
        
        Private columnDto_Total As Global.System.Data.DataColumn
        
        Private columnDto_De_Pct As Global.System.Data.DataColumn
        
        Private columnBase1 As Global.System.Data.DataColumn
        
        Private columnBase2 As Global.System.Data.DataColumn
        
        Private columnBase3 As Global.System.Data.DataColumn
        
        Private columnBase4 As Global.System.Data.DataColumn
        
        Private columnBase5 As Global.System.Data.DataColumn
        
        Private columnIVA1 As Global.System.Data.DataColumn
        
        Private columnIVA2 As Global.System.Data.DataColumn
        
        Private columnIVA3 As Global.System.Data.DataColumn
        
        Private columnIVA4 As Global.System.Data.DataColumn
        
        Private columnIVA5 As Global.System.Data.DataColumn
        
        Private columnImporte_IVA1 As Global.System.Data.DataColumn
        
        Private columnImporte_IVA2 As Global.System.Data.DataColumn
        
        Private columnImporte_IVA3 As Global.System.Data.DataColumn
        
        Private columnImporte_IVA4 As Global.System.Data.DataColumn
        
        Private columnImporte_IVA5 As Global.System.Data.DataColumn
        
        Private columnTotal_Comanda As Global.System.Data.DataColumn
        
        Private columnPropina As Global.System.Data.DataColumn
        
        Private columnTotal_Con_Propina As Global.System.Data.DataColumn
        
        Private columnIVA_Incluido As Global.System.Data.DataColumn
        
        Private columnImporte_Entregado As Global.System.Data.DataColumn
        
        Private columnNum_Comanda_Cocina As Global.System.Data.DataColumn
        
        Private columnPuntos_Obtenidos As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalo As Global.System.Data.DataColumn
        
        Private columnTotal_Bultos As Global.System.Data.DataColumn
        
        Private columnTipo_Slip As Global.System.Data.DataColumn
        
        Private columnNumero_Slip As Global.System.Data.DataColumn
        
        Private columnTerminal_Slip As Global.System.Data.DataColumn
        
        Private columnNumero_Saltos_Slip As Global.System.Data.DataColumn
        
        Private columnComprobante_Emitido As Global.System.Data.DataColumn
        
        Private columnPersonal As Global.System.Data.DataColumn
        
        Private columnRegalo As Global.System.Data.DataColumn
        
        Private columnTipo_Vip As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera1 As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera2 As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera3 As Global.System.Data.DataColumn
        
        Private columnLabware As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente_Pago As Global.System.Data.DataColumn
        
        Private columnInet_Ticket As Global.System.Data.DataColumn
        
        Private columnInet_Clave As Global.System.Data.DataColumn
        
        Private columnInet_Minutos As Global.System.Data.DataColumn
        
        Private columnGUID_Cabecera As Global.System.Data.DataColumn
        
        Private columnGUID_Descuento As Global.System.Data.DataColumn
        
        Private columnGUID_Recargo As Global.System.Data.DataColumn
        
        Private columnGUID_Localizador As Global.System.Data.DataColumn
        
        Private columnNum_Impresiones As Global.System.Data.DataColumn
        
        Private columnImporteACobrarEnPuntos_SDO As Global.System.Data.DataColumn
        
        Private columnSuTurno As Global.System.Data.DataColumn
        
        Private columnJalsavelnda As Global.System.Data.DataColumn
        
        Private columnWeblink As Global.System.Data.DataColumn
        
        Private columnInet_Usuario As Global.System.Data.DataColumn
        
        Private columnQueHacerConDescuento As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Comanda As Global.System.Data.DataColumn
        
        Private columnNumeroReferenciaAnulaciones As Global.System.Data.DataColumn
        
        Private columnTipo_Comanda_Weblink As Global.System.Data.DataColumn
        
        Private columnIdWeblink As Global.System.Data.DataColumn
        
        Private columnIdMarketplace As Global.System.Data.DataColumn
        
        Private columnMarket As Global.System.Data.DataColumn
        
        Private columnHoraPreparacion As Global.System.Data.DataColumn
        
        Private columnHoraEjecucion As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnCIF_Cliente As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn
        
        Private columnEmail_Cliente As Global.System.Data.DataColumn
        
        Private columnCodigoInformativo As Global.System.Data.DataColumn
        
        Private columnProvincia_Cliente As Global.System.Data.DataColumn
        
        Private columnPais_Cliente As Global.System.Data.DataColumn
        
        Private columnPaisResidencia_Cliente As Global.System.Data.DataColumn
        
        Private columnMarketName As Global.System.Data.DataColumn
        
        Private columnCodigo_IVA1 As Global.System.Data.DataColumn
        
        Private columnCodigo_IVA2 As Global.System.Data.DataColumn
        
        Private columnCodigo_IVA3 As Global.System.Data.DataColumn
        
        Private columnCodigo_IVA4 As Global.System.Data.DataColumn
        
        Private columnCodigo_IVA5 As Global.System.Data.DataColumn
        
        Private columnComandaFacturada_Weblink As Global.System.Data.DataColumn
        
        Private columnLoyaltyClientId As Global.System.Data.DataColumn
        
        Private columnLoyaltyDiscountsIds As Global.System.Data.DataColumn
        
        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddComandas_CabeceraRow( _
                    ByVal Tipo As Integer,  _
                    ByVal Salon_Barra As Decimal,  _
                    ByVal Numero_Referencia As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Turno As Decimal,  _
                    ByVal Hora_Apertura As Date,  _
                    ByVal Empleado_Apertura As Decimal,  _
                    ByVal Empleado_Ultimo As Decimal,  _
                    ByVal Repartidor As Decimal,  _
                    ByVal Comensales As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Codigo_Cliente_SD As Decimal,  _
                    ByVal Codigo_Cliente_Jalterix As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal SubCliente As Decimal,  _
                    ByVal Nombre_SubCliente As String,  _
                    ByVal Codigo_Zona As Decimal,  _
                    ByVal Codigo_Calle_Entrega As Decimal,  _
                    ByVal Direccion_Entrega As String,  _
                    ByVal Numero_Puerta_Entrega As String,  _
                    ByVal Tel_Fijo_Cliente As String,  _
                    ByVal Tel_Movil_Cliente As String,  _
                    ByVal Mesa As Decimal,  _
                    ByVal Referencia_Tickets_Aparcados As Decimal,  _
                    ByVal Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Taburete As Decimal,  _
                    ByVal Comentario_Ticket_Aparcado As String,  _
                    ByVal Total_Lineas As Decimal,  _
                    ByVal Recargo_Pct As Decimal,  _
                    ByVal Recargo_Base As Decimal,  _
                    ByVal Recargo_Total As Decimal,  _
                    ByVal Recargo_De_Pct As Boolean,  _
                    ByVal Dto_Pct As Decimal,  _
                    ByVal Dto_Base As Decimal,  _
                    ByVal Dto_Total As Decimal,  _
                    ByVal Dto_De_Pct As Boolean,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal IVA1 As Decimal,  _
                    ByVal IVA2 As Decimal,  _
                    ByVal IVA3 As Decimal,  _
                    ByVal IVA4 As Decimal,  _
                    ByVal IVA5 As Decimal,  _
                    ByVal Importe_IVA1 As Decimal,  _
                    ByVal Importe_IVA2 As Decimal,  _
                    ByVal Importe_IVA3 As Decimal,  _
                    ByVal Importe_IVA4 As Decimal,  _
                    ByVal Importe_IVA5 As Decimal,  _
                    ByVal Total_Comanda As Decimal,  _
                    ByVal Propina As Decimal,  _
                    ByVal Total_Con_Propina As Decimal,  _
                    ByVal IVA_Incluido As Boolean,  _
                    ByVal Importe_Entregado As Decimal,  _
                    ByVal Num_Comanda_Cocina As Decimal,  _
                    ByVal Puntos_Obtenidos As Decimal,  _
                    ByVal Puntos_Regalo As Decimal,  _
                    ByVal Total_Bultos As Decimal,  _
                    ByVal Tipo_Slip As Decimal,  _
                    ByVal Numero_Slip As Decimal,  _
                    ByVal Terminal_Slip As Decimal,  _
                    ByVal Numero_Saltos_Slip As Decimal,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal Nota_Cabecera1 As String,  _
                    ByVal Nota_Cabecera2 As String,  _
                    ByVal Nota_Cabecera3 As String,  _
                    ByVal Labware As Boolean,  _
                    ByVal Codigo_Cliente_Pago As Decimal,  _
                    ByVal Inet_Ticket As Decimal,  _
                    ByVal Inet_Clave As String,  _
                    ByVal Inet_Minutos As Decimal,  _
                    ByVal GUID_Cabecera() As Byte,  _
                    ByVal GUID_Descuento() As Byte,  _
                    ByVal GUID_Recargo() As Byte,  _
                    ByVal GUID_Localizador As String,  _
                    ByVal Num_Impresiones As Integer,  _
                    ByVal ImporteACobrarEnPuntos_SDO As Decimal,  _
                    ByVal SuTurno As Decimal,  _
                    ByVal Jalsavelnda As Boolean,  _
                    ByVal Weblink As Integer,  _
                    ByVal Inet_Usuario As String,  _
                    ByVal QueHacerConDescuento As Decimal,  _
                    ByVal Tipo_Precio_Comanda As Decimal,  _
                    ByVal NumeroReferenciaAnulaciones As Decimal,  _
                    ByVal Tipo_Comanda_Weblink As Integer,  _
                    ByVal IdWeblink As Integer,  _
                    ByVal IdMarketplace As String,  _
                    ByVal Market As Integer,  _
                    ByVal HoraPreparacion As Date,  _
                    ByVal HoraEjecucion As Date,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal CIF_Cliente As String,  _
                    ByVal Estado As Integer,  _
                    ByVal TipoDocumento_Cliente As Decimal,  _
                    ByVal Email_Cliente As String,  _
                    ByVal CodigoInformativo As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Pais_Cliente As String,  _
                    ByVal PaisResidencia_Cliente As Integer,  _
                    ByVal MarketName As String,  _
                    ByVal Codigo_IVA1 As Decimal,  _
                    ByVal Codigo_IVA2 As Decimal,  _
                    ByVal Codigo_IVA3 As Decimal,  _
                    ByVal Codigo_IVA4 As Decimal,  _
                    ByVal Codigo_IVA5 As Decimal,  _
                    ByVal ComandaFacturada_Weblink As Boolean,  _
                    ByVal LoyaltyClientId As String,  _
                    ByVal LoyaltyDiscountsIds As String,  _
                    ByVal Nombre_Fiscal_Largo As String) As Comandas_CabeceraRow
            Dim rowComandas_CabeceraRow As Comandas_CabeceraRow = CType(Me.NewRow,Comandas_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Fecha, Turno, Hora_Apertura, Empleado_Apertura, Empleado_Ultimo, Repartidor, Comensales, Codigo_Cliente, Codigo_Cliente_SD, Codigo_Cliente_Jalterix, Nombre_Cliente, SubCliente, Nombre_SubCliente, Codigo_Zona, Codigo_Calle_Entrega, Direccion_Entrega, Numero_Puerta_Entrega, Tel_Fijo_Cliente, Tel_Movil_Cliente, Mesa, Referencia_Tickets_Aparcados, Numero_Ticket_Aparcado, Taburete, Comentario_Ticket_Aparcado, Total_Lineas, Recargo_Pct, Recargo_Base, Recargo_Total, Recargo_De_Pct, Dto_Pct, Dto_Base, Dto_Total, Dto_De_Pct, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, _
                        Importe_IVA3, Importe_IVA4, Importe_IVA5, Total_Comanda, Propina, Total_Con_Propina, IVA_Incluido, Importe_Entregado, Num_Comanda_Cocina, Puntos_Obtenidos, Puntos_Regalo, Total_Bultos, Tipo_Slip, Numero_Slip, Terminal_Slip, Numero_Saltos_Slip, Comprobante_Emitido, Personal, Regalo, Tipo_Vip, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, Labware, Codigo_Cliente_Pago, Inet_Ticket, Inet_Clave, Inet_Minutos, GUID_Cabecera, GUID_Descuento, GUID_Recargo, GUID_Localizador, Num_Impresiones, ImporteACobrarEnPuntos_SDO, SuTurno, Jalsavelnda, Weblink, Inet_Usuario, QueHacerConDescuento, Tipo_Precio_Comanda, NumeroReferenciaAnulaciones, Tipo_Comanda_Weblink, IdWeblink, IdMarketplace, Market, HoraPreparacion, HoraEjecucion, _
                        CP_Cliente, Poblacion_Cliente, CIF_Cliente, Estado, TipoDocumento_Cliente, Email_Cliente, CodigoInformativo, Provincia_Cliente, Pais_Cliente, PaisResidencia_Cliente, MarketName, Codigo_IVA1, Codigo_IVA2, Codigo_IVA3, Codigo_IVA4, Codigo_IVA5, ComandaFacturada_Weblink, LoyaltyClientId, LoyaltyDiscountsIds, Nombre_Fiscal_Largo}
            rowComandas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_CabeceraRow)
            Return rowComandas_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminal(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal) As Comandas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal}),Comandas_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_CabeceraDataTable = CType(MyBase.Clone,Comandas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnHora_Apertura = MyBase.Columns("Hora_Apertura")
            Me.columnEmpleado_Apertura = MyBase.Columns("Empleado_Apertura")
            Me.columnEmpleado_Ultimo = MyBase.Columns("Empleado_Ultimo")
            Me.columnRepartidor = MyBase.Columns("Repartidor")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnCodigo_Cliente_SD = MyBase.Columns("Codigo_Cliente_SD")
            Me.columnCodigo_Cliente_Jalterix = MyBase.Columns("Codigo_Cliente_Jalterix")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnSubCliente = MyBase.Columns("SubCliente")
            Me.columnNombre_SubCliente = MyBase.Columns("Nombre_SubCliente")
            Me.columnCodigo_Zona = MyBase.Columns("Codigo_Zona")
            Me.columnCodigo_Calle_Entrega = MyBase.Columns("Codigo_Calle_Entrega")
            Me.columnDireccion_Entrega = MyBase.Columns("Direccion_Entrega")
            Me.columnNumero_Puerta_Entrega = MyBase.Columns("Numero_Puerta_Entrega")
            Me.columnTel_Fijo_Cliente = MyBase.Columns("Tel_Fijo_Cliente")
            Me.columnTel_Movil_Cliente = MyBase.Columns("Tel_Movil_Cliente")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnReferencia_Tickets_Aparcados = MyBase.Columns("Referencia_Tickets_Aparcados")
            Me.columnNumero_Ticket_Aparcado = MyBase.Columns("Numero_Ticket_Aparcado")
            Me.columnTaburete = MyBase.Columns("Taburete")
            Me.columnComentario_Ticket_Aparcado = MyBase.Columns("Comentario_Ticket_Aparcado")
            Me.columnTotal_Lineas = MyBase.Columns("Total_Lineas")
            Me.columnRecargo_Pct = MyBase.Columns("Recargo_Pct")
            Me.columnRecargo_Base = MyBase.Columns("Recargo_Base")
            Me.columnRecargo_Total = MyBase.Columns("Recargo_Total")
            Me.columnRecargo_De_Pct = MyBase.Columns("Recargo_De_Pct")
            Me.columnDto_Pct = MyBase.Columns("Dto_Pct")
            Me.columnDto_Base = MyBase.Columns("Dto_Base")
            Me.columnDto_Total = MyBase.Columns("Dto_Total")
            Me.columnDto_De_Pct = MyBase.Columns("Dto_De_Pct")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTotal_Comanda = MyBase.Columns("Total_Comanda")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnImporte_Entregado = MyBase.Columns("Importe_Entregado")
            Me.columnNum_Comanda_Cocina = MyBase.Columns("Num_Comanda_Cocina")
            Me.columnPuntos_Obtenidos = MyBase.Columns("Puntos_Obtenidos")
            Me.columnPuntos_Regalo = MyBase.Columns("Puntos_Regalo")
            Me.columnTotal_Bultos = MyBase.Columns("Total_Bultos")
            Me.columnTipo_Slip = MyBase.Columns("Tipo_Slip")
            Me.columnNumero_Slip = MyBase.Columns("Numero_Slip")
            Me.columnTerminal_Slip = MyBase.Columns("Terminal_Slip")
            Me.columnNumero_Saltos_Slip = MyBase.Columns("Numero_Saltos_Slip")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnRegalo = MyBase.Columns("Regalo")
            Me.columnTipo_Vip = MyBase.Columns("Tipo_Vip")
            Me.columnNota_Cabecera1 = MyBase.Columns("Nota_Cabecera1")
            Me.columnNota_Cabecera2 = MyBase.Columns("Nota_Cabecera2")
            Me.columnNota_Cabecera3 = MyBase.Columns("Nota_Cabecera3")
            Me.columnLabware = MyBase.Columns("Labware")
            Me.columnCodigo_Cliente_Pago = MyBase.Columns("Codigo_Cliente_Pago")
            Me.columnInet_Ticket = MyBase.Columns("Inet_Ticket")
            Me.columnInet_Clave = MyBase.Columns("Inet_Clave")
            Me.columnInet_Minutos = MyBase.Columns("Inet_Minutos")
            Me.columnGUID_Cabecera = MyBase.Columns("GUID_Cabecera")
            Me.columnGUID_Descuento = MyBase.Columns("GUID_Descuento")
            Me.columnGUID_Recargo = MyBase.Columns("GUID_Recargo")
            Me.columnGUID_Localizador = MyBase.Columns("GUID_Localizador")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnImporteACobrarEnPuntos_SDO = MyBase.Columns("ImporteACobrarEnPuntos_SDO")
            Me.columnSuTurno = MyBase.Columns("SuTurno")
            Me.columnJalsavelnda = MyBase.Columns("Jalsavelnda")
            Me.columnWeblink = MyBase.Columns("Weblink")
            Me.columnInet_Usuario = MyBase.Columns("Inet_Usuario")
            Me.columnQueHacerConDescuento = MyBase.Columns("QueHacerConDescuento")
            Me.columnTipo_Precio_Comanda = MyBase.Columns("Tipo_Precio_Comanda")
            Me.columnNumeroReferenciaAnulaciones = MyBase.Columns("NumeroReferenciaAnulaciones")
            Me.columnTipo_Comanda_Weblink = MyBase.Columns("Tipo_Comanda_Weblink")
            Me.columnIdWeblink = MyBase.Columns("IdWeblink")
            Me.columnIdMarketplace = MyBase.Columns("IdMarketplace")
            Me.columnMarket = MyBase.Columns("Market")
            Me.columnHoraPreparacion = MyBase.Columns("HoraPreparacion")
            Me.columnHoraEjecucion = MyBase.Columns("HoraEjecucion")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnEmail_Cliente = MyBase.Columns("Email_Cliente")
            Me.columnCodigoInformativo = MyBase.Columns("CodigoInformativo")
            Me.columnProvincia_Cliente = MyBase.Columns("Provincia_Cliente")
            Me.columnPais_Cliente = MyBase.Columns("Pais_Cliente")
            Me.columnPaisResidencia_Cliente = MyBase.Columns("PaisResidencia_Cliente")
            Me.columnMarketName = MyBase.Columns("MarketName")
            Me.columnCodigo_IVA1 = MyBase.Columns("Codigo_IVA1")
            Me.columnCodigo_IVA2 = MyBase.Columns("Codigo_IVA2")
            Me.columnCodigo_IVA3 = MyBase.Columns("Codigo_IVA3")
            Me.columnCodigo_IVA4 = MyBase.Columns("Codigo_IVA4")
            Me.columnCodigo_IVA5 = MyBase.Columns("Codigo_IVA5")
            Me.columnComandaFacturada_Weblink = MyBase.Columns("ComandaFacturada_Weblink")
            Me.columnLoyaltyClientId = MyBase.Columns("LoyaltyClientId")
            Me.columnLoyaltyDiscountsIds = MyBase.Columns("LoyaltyDiscountsIds")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
        End Sub
        
    End Class
    
End Class
