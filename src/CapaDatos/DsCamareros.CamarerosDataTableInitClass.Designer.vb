Partial Public Class DsCamareros
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CamarerosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CamarerosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnTel_Fijo = New Global.System.Data.DataColumn("Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo)
            Me.columnTel_Movil = New Global.System.Data.DataColumn("Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnTipo_Comision = New Global.System.Data.DataColumn("Tipo_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comision)
            Me.columnTipo_Empleado = New Global.System.Data.DataColumn("Tipo_Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Empleado)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnActivar_PassWord = New Global.System.Data.DataColumn("Activar_PassWord", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_PassWord)
            Me.columnCon_Presencia = New Global.System.Data.DataColumn("Con_Presencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_Presencia)
            Me.columnZurdo = New Global.System.Data.DataColumn("Zurdo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZurdo)
            Me.columnCodigo_Pulsera = New Global.System.Data.DataColumn("Codigo_Pulsera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pulsera)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnNombre_Abrev1 = New Global.System.Data.DataColumn("Nombre_Abrev1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Abrev1)
            Me.columnNombre_Abrev2 = New Global.System.Data.DataColumn("Nombre_Abrev2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Abrev2)
            Me.columnOpc_AnularLinea = New Global.System.Data.DataColumn("Opc_AnularLinea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_AnularLinea)
            Me.columnOpc_DtoLinea = New Global.System.Data.DataColumn("Opc_DtoLinea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_DtoLinea)
            Me.columnOpc_Cobros = New Global.System.Data.DataColumn("Opc_Cobros", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Cobros)
            Me.columnOpc_OtrasOpciones = New Global.System.Data.DataColumn("Opc_OtrasOpciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_OtrasOpciones)
            Me.columnOpc_TicketsFactura = New Global.System.Data.DataColumn("Opc_TicketsFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_TicketsFactura)
            Me.columnOpc_TraspasoMesas = New Global.System.Data.DataColumn("Opc_TraspasoMesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_TraspasoMesas)
            Me.columnOpc_BorrarTicket = New Global.System.Data.DataColumn("Opc_BorrarTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_BorrarTicket)
            Me.columnOpc_Invitacion = New Global.System.Data.DataColumn("Opc_Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Invitacion)
            Me.columnOpc_Dto = New Global.System.Data.DataColumn("Opc_Dto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Dto)
            Me.columnOpc_Propina = New Global.System.Data.DataColumn("Opc_Propina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Propina)
            Me.columnOpc_Cajon = New Global.System.Data.DataColumn("Opc_Cajon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Cajon)
            Me.columnOpc_TransferenciaPago = New Global.System.Data.DataColumn("Opc_TransferenciaPago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_TransferenciaPago)
            Me.columnOpc_RepetirTicket = New Global.System.Data.DataColumn("Opc_RepetirTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_RepetirTicket)
            Me.columnOpc_Caja = New Global.System.Data.DataColumn("Opc_Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Caja)
            Me.columnOpc_Personal = New Global.System.Data.DataColumn("Opc_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Personal)
            Me.columnOpc_AbonoTicket = New Global.System.Data.DataColumn("Opc_AbonoTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_AbonoTicket)
            Me.columnOpc_Utilidades = New Global.System.Data.DataColumn("Opc_Utilidades", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Utilidades)
            Me.columnOpc_Precio = New Global.System.Data.DataColumn("Opc_Precio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Precio)
            Me.columnOpc_Comprobante = New Global.System.Data.DataColumn("Opc_Comprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Comprobante)
            Me.columnOpc_DividirFactura = New Global.System.Data.DataColumn("Opc_DividirFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_DividirFactura)
            Me.columnOpc_Regalo = New Global.System.Data.DataColumn("Opc_Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Regalo)
            Me.columnOpc_SepararFacturas = New Global.System.Data.DataColumn("Opc_SepararFacturas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_SepararFacturas)
            Me.columnOpc_Recargo = New Global.System.Data.DataColumn("Opc_Recargo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Recargo)
            Me.columnOpc_AbonoPorLinea = New Global.System.Data.DataColumn("Opc_AbonoPorLinea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_AbonoPorLinea)
            Me.columnOpc_AnularLineaCocina = New Global.System.Data.DataColumn("Opc_AnularLineaCocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_AnularLineaCocina)
            Me.columnOpc_ModificarPrecio = New Global.System.Data.DataColumn("Opc_ModificarPrecio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ModificarPrecio)
            Me.columnSupervisor = New Global.System.Data.DataColumn("Supervisor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupervisor)
            Me.columnOpc_Reservas = New Global.System.Data.DataColumn("Opc_Reservas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Reservas)
            Me.columnOpc_VerBorrarCaja = New Global.System.Data.DataColumn("Opc_VerBorrarCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_VerBorrarCaja)
            Me.columnOpc_Informes = New Global.System.Data.DataColumn("Opc_Informes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Informes)
            Me.columnOpc_ConsultaDocumentos = New Global.System.Data.DataColumn("Opc_ConsultaDocumentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ConsultaDocumentos)
            Me.columnOpc_ApuntesCaja = New Global.System.Data.DataColumn("Opc_ApuntesCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ApuntesCaja)
            Me.columnOpc_Cierres = New Global.System.Data.DataColumn("Opc_Cierres", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Cierres)
            Me.columnOpc_Arqueo = New Global.System.Data.DataColumn("Opc_Arqueo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Arqueo)
            Me.columnOpc_ImpArqueoCiego = New Global.System.Data.DataColumn("Opc_ImpArqueoCiego", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ImpArqueoCiego)
            Me.columnOpc_ImpArqueoGeneral = New Global.System.Data.DataColumn("Opc_ImpArqueoGeneral", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ImpArqueoGeneral)
            Me.columnOpc_ImpArqueoSimple = New Global.System.Data.DataColumn("Opc_ImpArqueoSimple", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ImpArqueoSimple)
            Me.columnOpc_ImpArqueoUnaSolaVez = New Global.System.Data.DataColumn("Opc_ImpArqueoUnaSolaVez", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ImpArqueoUnaSolaVez)
            Me.columnOpc_CerrarTurno = New Global.System.Data.DataColumn("Opc_CerrarTurno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_CerrarTurno)
            Me.columnOpc_CerrarDia = New Global.System.Data.DataColumn("Opc_CerrarDia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_CerrarDia)
            Me.columnOpc_ConfInformesAut = New Global.System.Data.DataColumn("Opc_ConfInformesAut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ConfInformesAut)
            Me.columnOpc_LiquidacionCamareros = New Global.System.Data.DataColumn("Opc_LiquidacionCamareros", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_LiquidacionCamareros)
            Me.columnOpc_ConceptosCaja = New Global.System.Data.DataColumn("Opc_ConceptosCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ConceptosCaja)
            Me.columnOpc_Deposito = New Global.System.Data.DataColumn("Opc_Deposito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Deposito)
            Me.columnOpc_CajonEnCaja = New Global.System.Data.DataColumn("Opc_CajonEnCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_CajonEnCaja)
            Me.columnOpc_AnularApunte = New Global.System.Data.DataColumn("Opc_AnularApunte", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_AnularApunte)
            Me.columnOpc_NoBorrar_SiComprobante = New Global.System.Data.DataColumn("Opc_NoBorrar_SiComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_NoBorrar_SiComprobante)
            Me.columnOpc_Fra_Rectificativas = New Global.System.Data.DataColumn("Opc_Fra_Rectificativas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Fra_Rectificativas)
            Me.columnEmpleado_Vendedor = New Global.System.Data.DataColumn("Empleado_Vendedor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Vendedor)
            Me.columnSupervisor_CP = New Global.System.Data.DataColumn("Supervisor_CP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupervisor_CP)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnHandy_Modif_Precio = New Global.System.Data.DataColumn("Handy_Modif_Precio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Modif_Precio)
            Me.columnHandy_Unidades_Negativas = New Global.System.Data.DataColumn("Handy_Unidades_Negativas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Unidades_Negativas)
            Me.columnHandy_Anular_Linea_Envio_Cocina = New Global.System.Data.DataColumn("Handy_Anular_Linea_Envio_Cocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Anular_Linea_Envio_Cocina)
            Me.columnHandy_Anular_Linea = New Global.System.Data.DataColumn("Handy_Anular_Linea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Anular_Linea)
            Me.columnHandy_Traspaso_Mesas = New Global.System.Data.DataColumn("Handy_Traspaso_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Traspaso_Mesas)
            Me.columnHandy_Invitacion = New Global.System.Data.DataColumn("Handy_Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Invitacion)
            Me.columnHandy_Anular_Linea_Comprobante = New Global.System.Data.DataColumn("Handy_Anular_Linea_Comprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Anular_Linea_Comprobante)
            Me.columnHandy_Emitir_Ticket = New Global.System.Data.DataColumn("Handy_Emitir_Ticket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Emitir_Ticket)
            Me.columnHandy_Emitir_Comprobante = New Global.System.Data.DataColumn("Handy_Emitir_Comprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Emitir_Comprobante)
            Me.columnOpc_ConsultaSaldo = New Global.System.Data.DataColumn("Opc_ConsultaSaldo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ConsultaSaldo)
            Me.columnOpc_CargaTarjeta = New Global.System.Data.DataColumn("Opc_CargaTarjeta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_CargaTarjeta)
            Me.columnOpc_Encargos = New Global.System.Data.DataColumn("Opc_Encargos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Encargos)
            Me.columnActivar_passWord_Presencia = New Global.System.Data.DataColumn("Activar_passWord_Presencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_passWord_Presencia)
            Me.columnAcceso_Informes = New Global.System.Data.DataColumn("Acceso_Informes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceso_Informes)
            Me.columnOpc_UtilidadExterna = New Global.System.Data.DataColumn("Opc_UtilidadExterna", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_UtilidadExterna)
            Me.columnOpc_EnvioSMS = New Global.System.Data.DataColumn("Opc_EnvioSMS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_EnvioSMS)
            Me.columnOpc_Cierres_Centralizados = New Global.System.Data.DataColumn("Opc_Cierres_Centralizados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Cierres_Centralizados)
            Me.columnOpc_BorradorConsumiciones = New Global.System.Data.DataColumn("Opc_BorradorConsumiciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_BorradorConsumiciones)
            Me.columnOpc_BorradorGuardarropa = New Global.System.Data.DataColumn("Opc_BorradorGuardarropa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_BorradorGuardarropa)
            Me.columnOpc_InformesAutomaticos = New Global.System.Data.DataColumn("Opc_InformesAutomaticos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_InformesAutomaticos)
            Me.columnOpc_Planning = New Global.System.Data.DataColumn("Opc_Planning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Planning)
            Me.columnOpc_Rtf_FichasTecnicas = New Global.System.Data.DataColumn("Opc_Rtf_FichasTecnicas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Rtf_FichasTecnicas)
            Me.columnHandy_P1_P5 = New Global.System.Data.DataColumn("Handy_P1_P5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_P1_P5)
            Me.columnHandy_SepararComanda = New Global.System.Data.DataColumn("Handy_SepararComanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_SepararComanda)
            Me.columnOpc_ModifArqueoUnaVez = New Global.System.Data.DataColumn("Opc_ModifArqueoUnaVez", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ModifArqueoUnaVez)
            Me.columnOpc_ChequeRegalo = New Global.System.Data.DataColumn("Opc_ChequeRegalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ChequeRegalo)
            Me.columnOpc_ReservasTyC = New Global.System.Data.DataColumn("Opc_ReservasTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ReservasTyC)
            Me.columnOpc_Arreglos = New Global.System.Data.DataColumn("Opc_Arreglos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Arreglos)
            Me.columnOpc_UtilidadesCajonAut = New Global.System.Data.DataColumn("Opc_UtilidadesCajonAut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_UtilidadesCajonAut)
            Me.columnOpc_ResumenSaldos = New Global.System.Data.DataColumn("Opc_ResumenSaldos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ResumenSaldos)
            Me.columnOpc_DesconexionHandys = New Global.System.Data.DataColumn("Opc_DesconexionHandys", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_DesconexionHandys)
            Me.columnOpc_VariarUniEnviadasCocina = New Global.System.Data.DataColumn("Opc_VariarUniEnviadasCocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_VariarUniEnviadasCocina)
            Me.columnHandy_VariarUniEnviadasCocina = New Global.System.Data.DataColumn("Handy_VariarUniEnviadasCocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_VariarUniEnviadasCocina)
            Me.columnOpc_VariarUniComprobante = New Global.System.Data.DataColumn("Opc_VariarUniComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_VariarUniComprobante)
            Me.columnHandy_VariarUniComprobante = New Global.System.Data.DataColumn("Handy_VariarUniComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_VariarUniComprobante)
            Me.columnOpc_AnularLineaComandaAparcada = New Global.System.Data.DataColumn("Opc_AnularLineaComandaAparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_AnularLineaComandaAparcada)
            Me.columnHandy_AnularLineaComandaAparcada = New Global.System.Data.DataColumn("Handy_AnularLineaComandaAparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_AnularLineaComandaAparcada)
            Me.columnOpc_VariarPrecioComprobante = New Global.System.Data.DataColumn("Opc_VariarPrecioComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_VariarPrecioComprobante)
            Me.columnHandy_VariarPrecioComprobante = New Global.System.Data.DataColumn("Handy_VariarPrecioComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_VariarPrecioComprobante)
            Me.columnImpresora_Cajon = New Global.System.Data.DataColumn("Impresora_Cajon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Cajon)
            Me.columnPermiso_Para_Modificar_CP = New Global.System.Data.DataColumn("Permiso_Para_Modificar_CP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermiso_Para_Modificar_CP)
            Me.columnOpc_Anular_SubLineaEnviadaCocina = New Global.System.Data.DataColumn("Opc_Anular_SubLineaEnviadaCocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Anular_SubLineaEnviadaCocina)
            Me.columnHandy_Anular_SubLineaEnviadaCocina = New Global.System.Data.DataColumn("Handy_Anular_SubLineaEnviadaCocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Anular_SubLineaEnviadaCocina)
            Me.columnOpc_Anular_SubLineaComandaAparcada = New Global.System.Data.DataColumn("Opc_Anular_SubLineaComandaAparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Anular_SubLineaComandaAparcada)
            Me.columnHandy_Anular_SubLineaComandaAparcada = New Global.System.Data.DataColumn("Handy_Anular_SubLineaComandaAparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Anular_SubLineaComandaAparcada)
            Me.columnOpc_Anular_SubLineaEmisionComprobante = New Global.System.Data.DataColumn("Opc_Anular_SubLineaEmisionComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Anular_SubLineaEmisionComprobante)
            Me.columnHandy_Anular_SubLineaEmisionComprobante = New Global.System.Data.DataColumn("Handy_Anular_SubLineaEmisionComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_Anular_SubLineaEmisionComprobante)
            Me.columnSeguridadCajonAutomatico = New Global.System.Data.DataColumn("SeguridadCajonAutomatico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguridadCajonAutomatico)
            Me.columnSeguridadSMARTtill = New Global.System.Data.DataColumn("SeguridadSMARTtill", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguridadSMARTtill)
            Me.columnOpc_ReabrirTurnos = New Global.System.Data.DataColumn("Opc_ReabrirTurnos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ReabrirTurnos)
            Me.columnOpc_ModificarClientes = New Global.System.Data.DataColumn("Opc_ModificarClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_ModificarClientes)
            Me.columnOpc_EstadisticaVentas = New Global.System.Data.DataColumn("Opc_EstadisticaVentas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_EstadisticaVentas)
            Me.columnTipoJornada_CP = New Global.System.Data.DataColumn("TipoJornada_CP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoJornada_CP)
            Me.columnHoras_LunesCP = New Global.System.Data.DataColumn("Horas_LunesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras_LunesCP)
            Me.columnHorasPactadas_LuneasCP = New Global.System.Data.DataColumn("HorasPactadas_LuneasCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas_LuneasCP)
            Me.columnHoras_MartesCP = New Global.System.Data.DataColumn("Horas_MartesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras_MartesCP)
            Me.columnHorasPactadas_MartesCP = New Global.System.Data.DataColumn("HorasPactadas_MartesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas_MartesCP)
            Me.columnHoras_MiercolesCP = New Global.System.Data.DataColumn("Horas_MiercolesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras_MiercolesCP)
            Me.columnHorasPactadas_MiercolesCP = New Global.System.Data.DataColumn("HorasPactadas_MiercolesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas_MiercolesCP)
            Me.columnHoras_JuevesCP = New Global.System.Data.DataColumn("Horas_JuevesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras_JuevesCP)
            Me.columnHorasPactadas_JuevesCP = New Global.System.Data.DataColumn("HorasPactadas_JuevesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas_JuevesCP)
            Me.columnHoras_ViernesCP = New Global.System.Data.DataColumn("Horas_ViernesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras_ViernesCP)
            Me.columnHorasPactadas_ViernesCP = New Global.System.Data.DataColumn("HorasPactadas_ViernesCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas_ViernesCP)
            Me.columnHoras_SabadoCP = New Global.System.Data.DataColumn("Horas_SabadoCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras_SabadoCP)
            Me.columnHorasPactadas_SabadoCP = New Global.System.Data.DataColumn("HorasPactadas_SabadoCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas_SabadoCP)
            Me.columnHoras_DomingoCP = New Global.System.Data.DataColumn("Horas_DomingoCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras_DomingoCP)
            Me.columnHorasPactadas_DomingoCP = New Global.System.Data.DataColumn("HorasPactadas_DomingoCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas_DomingoCP)
            Me.columnTotalHoras = New Global.System.Data.DataColumn("TotalHoras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHoras)
            Me.columnTotalHorasParciales = New Global.System.Data.DataColumn("TotalHorasParciales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHorasParciales)
            Me.columnRestriccCambioFechaInf = New Global.System.Data.DataColumn("RestriccCambioFechaInf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestriccCambioFechaInf)
            Me.columnNuevosPermisos = New Global.System.Data.DataColumn("NuevosPermisos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNuevosPermisos)
            Me.columnPerfilInformes = New Global.System.Data.DataColumn("PerfilInformes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilInformes)
            Me.columnSoloInformesDelPerfil = New Global.System.Data.DataColumn("SoloInformesDelPerfil", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoloInformesDelPerfil)
            Me.columnSoloAccesoInformesBackOfficeWeb = New Global.System.Data.DataColumn("SoloAccesoInformesBackOfficeWeb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoloAccesoInformesBackOfficeWeb)
            Me.columnInicio_Cta_IBAN = New Global.System.Data.DataColumn("Inicio_Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_IBAN)
            Me.columnCuenta_Corriente = New Global.System.Data.DataColumn("Cuenta_Corriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Corriente)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnNombre_ListadosControlPresencia = New Global.System.Data.DataColumn("Nombre_ListadosControlPresencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_ListadosControlPresencia)
            Me.columnCodigoEmpleado_Timenet = New Global.System.Data.DataColumn("CodigoEmpleado_Timenet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoEmpleado_Timenet)
            Me.columnNexus_StaffId = New Global.System.Data.DataColumn("Nexus_StaffId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_StaffId)
            Me.columnNexus_StaffName = New Global.System.Data.DataColumn("Nexus_StaffName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_StaffName)
            Me.columnNexus_StaffReviewsURL = New Global.System.Data.DataColumn("Nexus_StaffReviewsURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_StaffReviewsURL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnNombre.AllowDBNull = false
            Me.columnNombre.MaxLength = 40
            Me.columnDireccion.AllowDBNull = false
            Me.columnDireccion.MaxLength = 40
            Me.columnCodigo_Postal.AllowDBNull = false
            Me.columnCodigo_Postal.MaxLength = 10
            Me.columnPoblacion.AllowDBNull = false
            Me.columnPoblacion.MaxLength = 40
            Me.columnNif.AllowDBNull = false
            Me.columnNif.MaxLength = 15
            Me.columnTel_Fijo.AllowDBNull = false
            Me.columnTel_Fijo.MaxLength = 15
            Me.columnTel_Movil.AllowDBNull = false
            Me.columnTel_Movil.MaxLength = 15
            Me.columnE_Mail.AllowDBNull = false
            Me.columnE_Mail.MaxLength = 60
            Me.columnTipo_Comision.AllowDBNull = false
            Me.columnTipo_Empleado.AllowDBNull = false
            Me.columnPassWord.AllowDBNull = false
            Me.columnPassWord.MaxLength = 4
            Me.columnActivar_PassWord.AllowDBNull = false
            Me.columnCon_Presencia.AllowDBNull = false
            Me.columnZurdo.AllowDBNull = false
            Me.columnCodigo_Pulsera.AllowDBNull = false
            Me.columnCodigo_Pulsera.MaxLength = 40
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnNombre_Abrev1.AllowDBNull = false
            Me.columnNombre_Abrev1.MaxLength = 10
            Me.columnNombre_Abrev2.AllowDBNull = false
            Me.columnNombre_Abrev2.MaxLength = 10
            Me.columnOpc_AnularLinea.AllowDBNull = false
            Me.columnOpc_DtoLinea.AllowDBNull = false
            Me.columnOpc_Cobros.AllowDBNull = false
            Me.columnOpc_OtrasOpciones.AllowDBNull = false
            Me.columnOpc_TicketsFactura.AllowDBNull = false
            Me.columnOpc_TraspasoMesas.AllowDBNull = false
            Me.columnOpc_BorrarTicket.AllowDBNull = false
            Me.columnOpc_Invitacion.AllowDBNull = false
            Me.columnOpc_Dto.AllowDBNull = false
            Me.columnOpc_Propina.AllowDBNull = false
            Me.columnOpc_Cajon.AllowDBNull = false
            Me.columnOpc_TransferenciaPago.AllowDBNull = false
            Me.columnOpc_RepetirTicket.AllowDBNull = false
            Me.columnOpc_Caja.AllowDBNull = false
            Me.columnOpc_Personal.AllowDBNull = false
            Me.columnOpc_AbonoTicket.AllowDBNull = false
            Me.columnOpc_Utilidades.AllowDBNull = false
            Me.columnOpc_Precio.AllowDBNull = false
            Me.columnOpc_Comprobante.AllowDBNull = false
            Me.columnOpc_DividirFactura.AllowDBNull = false
            Me.columnOpc_Regalo.AllowDBNull = false
            Me.columnOpc_SepararFacturas.AllowDBNull = false
            Me.columnOpc_Recargo.AllowDBNull = false
            Me.columnOpc_AbonoPorLinea.AllowDBNull = false
            Me.columnOpc_AnularLineaCocina.AllowDBNull = false
            Me.columnOpc_ModificarPrecio.AllowDBNull = false
            Me.columnSupervisor.AllowDBNull = false
            Me.columnOpc_Reservas.AllowDBNull = false
            Me.columnOpc_VerBorrarCaja.AllowDBNull = false
            Me.columnOpc_Informes.AllowDBNull = false
            Me.columnOpc_ConsultaDocumentos.AllowDBNull = false
            Me.columnOpc_ApuntesCaja.AllowDBNull = false
            Me.columnOpc_Cierres.AllowDBNull = false
            Me.columnOpc_Arqueo.AllowDBNull = false
            Me.columnOpc_ImpArqueoCiego.AllowDBNull = false
            Me.columnOpc_ImpArqueoGeneral.AllowDBNull = false
            Me.columnOpc_ImpArqueoSimple.AllowDBNull = false
            Me.columnOpc_ImpArqueoUnaSolaVez.AllowDBNull = false
            Me.columnOpc_CerrarTurno.AllowDBNull = false
            Me.columnOpc_CerrarDia.AllowDBNull = false
            Me.columnOpc_ConfInformesAut.AllowDBNull = false
            Me.columnOpc_LiquidacionCamareros.AllowDBNull = false
            Me.columnOpc_ConceptosCaja.AllowDBNull = false
            Me.columnOpc_Deposito.AllowDBNull = false
            Me.columnOpc_CajonEnCaja.AllowDBNull = false
            Me.columnOpc_AnularApunte.AllowDBNull = false
            Me.columnOpc_NoBorrar_SiComprobante.AllowDBNull = false
            Me.columnOpc_Fra_Rectificativas.AllowDBNull = false
            Me.columnEmpleado_Vendedor.AllowDBNull = false
            Me.columnSupervisor_CP.AllowDBNull = false
            Me.columnObservaciones.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 200
            Me.columnHandy_Modif_Precio.AllowDBNull = false
            Me.columnHandy_Unidades_Negativas.AllowDBNull = false
            Me.columnHandy_Anular_Linea_Envio_Cocina.AllowDBNull = false
            Me.columnHandy_Anular_Linea.AllowDBNull = false
            Me.columnHandy_Traspaso_Mesas.AllowDBNull = false
            Me.columnHandy_Invitacion.AllowDBNull = false
            Me.columnHandy_Anular_Linea_Comprobante.AllowDBNull = false
            Me.columnHandy_Emitir_Ticket.AllowDBNull = false
            Me.columnHandy_Emitir_Comprobante.AllowDBNull = false
            Me.columnOpc_ConsultaSaldo.AllowDBNull = false
            Me.columnOpc_CargaTarjeta.AllowDBNull = false
            Me.columnOpc_Encargos.AllowDBNull = false
            Me.columnActivar_passWord_Presencia.AllowDBNull = false
            Me.columnAcceso_Informes.AllowDBNull = false
            Me.columnOpc_UtilidadExterna.AllowDBNull = false
            Me.columnOpc_EnvioSMS.AllowDBNull = false
            Me.columnOpc_Cierres_Centralizados.AllowDBNull = false
            Me.columnOpc_BorradorConsumiciones.AllowDBNull = false
            Me.columnOpc_BorradorGuardarropa.AllowDBNull = false
            Me.columnOpc_InformesAutomaticos.AllowDBNull = false
            Me.columnOpc_Planning.AllowDBNull = false
            Me.columnOpc_Rtf_FichasTecnicas.AllowDBNull = false
            Me.columnHandy_P1_P5.AllowDBNull = false
            Me.columnHandy_SepararComanda.AllowDBNull = false
            Me.columnOpc_ModifArqueoUnaVez.AllowDBNull = false
            Me.columnOpc_ChequeRegalo.AllowDBNull = false
            Me.columnOpc_ReservasTyC.AllowDBNull = false
            Me.columnOpc_Arreglos.AllowDBNull = false
            Me.columnOpc_UtilidadesCajonAut.AllowDBNull = false
            Me.columnOpc_ResumenSaldos.AllowDBNull = false
            Me.columnOpc_DesconexionHandys.AllowDBNull = false
            Me.columnOpc_VariarUniEnviadasCocina.AllowDBNull = false
            Me.columnHandy_VariarUniEnviadasCocina.AllowDBNull = false
            Me.columnOpc_VariarUniComprobante.AllowDBNull = false
            Me.columnHandy_VariarUniComprobante.AllowDBNull = false
            Me.columnOpc_AnularLineaComandaAparcada.AllowDBNull = false
            Me.columnHandy_AnularLineaComandaAparcada.AllowDBNull = false
            Me.columnOpc_VariarPrecioComprobante.AllowDBNull = false
            Me.columnHandy_VariarPrecioComprobante.AllowDBNull = false
            Me.columnImpresora_Cajon.AllowDBNull = false
            Me.columnPermiso_Para_Modificar_CP.AllowDBNull = false
            Me.columnOpc_Anular_SubLineaEnviadaCocina.AllowDBNull = false
            Me.columnHandy_Anular_SubLineaEnviadaCocina.AllowDBNull = false
            Me.columnOpc_Anular_SubLineaComandaAparcada.AllowDBNull = false
            Me.columnHandy_Anular_SubLineaComandaAparcada.AllowDBNull = false
            Me.columnOpc_Anular_SubLineaEmisionComprobante.AllowDBNull = false
            Me.columnHandy_Anular_SubLineaEmisionComprobante.AllowDBNull = false
            Me.columnSeguridadCajonAutomatico.AllowDBNull = false
            Me.columnSeguridadSMARTtill.AllowDBNull = false
            Me.columnOpc_ReabrirTurnos.AllowDBNull = false
            Me.columnOpc_ModificarClientes.AllowDBNull = false
            Me.columnOpc_EstadisticaVentas.AllowDBNull = false
            Me.columnTipoJornada_CP.AllowDBNull = false
            Me.columnHoras_LunesCP.AllowDBNull = false
            Me.columnHorasPactadas_LuneasCP.AllowDBNull = false
            Me.columnHoras_MartesCP.AllowDBNull = false
            Me.columnHorasPactadas_MartesCP.AllowDBNull = false
            Me.columnHoras_MiercolesCP.AllowDBNull = false
            Me.columnHorasPactadas_MiercolesCP.AllowDBNull = false
            Me.columnHoras_JuevesCP.AllowDBNull = false
            Me.columnHorasPactadas_JuevesCP.AllowDBNull = false
            Me.columnHoras_ViernesCP.AllowDBNull = false
            Me.columnHorasPactadas_ViernesCP.AllowDBNull = false
            Me.columnHoras_SabadoCP.AllowDBNull = false
            Me.columnHorasPactadas_SabadoCP.AllowDBNull = false
            Me.columnHoras_DomingoCP.AllowDBNull = false
            Me.columnHorasPactadas_DomingoCP.AllowDBNull = false
            Me.columnTotalHoras.AllowDBNull = false
            Me.columnTotalHorasParciales.AllowDBNull = false
            Me.columnRestriccCambioFechaInf.AllowDBNull = false
            Me.columnNuevosPermisos.AllowDBNull = false
            Me.columnNuevosPermisos.MaxLength = 100
            Me.columnPerfilInformes.AllowDBNull = false
            Me.columnSoloInformesDelPerfil.AllowDBNull = false
            Me.columnSoloAccesoInformesBackOfficeWeb.AllowDBNull = false
            Me.columnInicio_Cta_IBAN.AllowDBNull = false
            Me.columnInicio_Cta_IBAN.MaxLength = 4
            Me.columnCuenta_Corriente.AllowDBNull = false
            Me.columnCuenta_Corriente.MaxLength = 20
            Me.columnBIC.AllowDBNull = false
            Me.columnBIC.MaxLength = 11
            Me.columnNombre_ListadosControlPresencia.AllowDBNull = false
            Me.columnNombre_ListadosControlPresencia.MaxLength = 40
            Me.columnCodigoEmpleado_Timenet.AllowDBNull = false
            Me.columnCodigoEmpleado_Timenet.MaxLength = 40
            Me.columnNexus_StaffId.AllowDBNull = false
            Me.columnNexus_StaffName.AllowDBNull = false
            Me.columnNexus_StaffName.MaxLength = 40
            Me.columnNexus_StaffReviewsURL.AllowDBNull = false
            Me.columnNexus_StaffReviewsURL.MaxLength = 512
        End Sub
        
    End Class
    
End Class
