Partial Public Class DsCamareros
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CamarerosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CamarerosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCamarerosRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Nif As String,  _
                    ByVal Tel_Fijo As String,  _
                    ByVal Tel_Movil As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Tipo_Comision As Decimal,  _
                    ByVal Tipo_Empleado As Decimal,  _
                    ByVal PassWord As String,  _
                    ByVal Activar_PassWord As Boolean,  _
                    ByVal Con_Presencia As Boolean,  _
                    ByVal Zurdo As Boolean,  _
                    ByVal Codigo_Pulsera As String,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Nombre_Abrev1 As String,  _
                    ByVal Nombre_Abrev2 As String,  _
                    ByVal Opc_AnularLinea As Boolean,  _
                    ByVal Opc_DtoLinea As Boolean,  _
                    ByVal Opc_Cobros As Boolean,  _
                    ByVal Opc_OtrasOpciones As Boolean,  _
                    ByVal Opc_TicketsFactura As Boolean,  _
                    ByVal Opc_TraspasoMesas As Boolean,  _
                    ByVal Opc_BorrarTicket As Boolean,  _
                    ByVal Opc_Invitacion As Boolean,  _
                    ByVal Opc_Dto As Boolean,  _
                    ByVal Opc_Propina As Boolean,  _
                    ByVal Opc_Cajon As Boolean,  _
                    ByVal Opc_TransferenciaPago As Boolean,  _
                    ByVal Opc_RepetirTicket As Boolean,  _
                    ByVal Opc_Caja As Boolean,  _
                    ByVal Opc_Personal As Boolean,  _
                    ByVal Opc_AbonoTicket As Boolean,  _
                    ByVal Opc_Utilidades As Boolean,  _
                    ByVal Opc_Precio As Boolean,  _
                    ByVal Opc_Comprobante As Boolean,  _
                    ByVal Opc_DividirFactura As Boolean,  _
                    ByVal Opc_Regalo As Boolean,  _
                    ByVal Opc_SepararFacturas As Boolean,  _
                    ByVal Opc_Recargo As Boolean,  _
                    ByVal Opc_AbonoPorLinea As Boolean,  _
                    ByVal Opc_AnularLineaCocina As Boolean,  _
                    ByVal Opc_ModificarPrecio As Boolean,  _
                    ByVal Supervisor As Boolean,  _
                    ByVal Opc_Reservas As Boolean,  _
                    ByVal Opc_VerBorrarCaja As Boolean,  _
                    ByVal Opc_Informes As Boolean,  _
                    ByVal Opc_ConsultaDocumentos As Boolean,  _
                    ByVal Opc_ApuntesCaja As Boolean,  _
                    ByVal Opc_Cierres As Boolean,  _
                    ByVal Opc_Arqueo As Boolean,  _
                    ByVal Opc_ImpArqueoCiego As Boolean,  _
                    ByVal Opc_ImpArqueoGeneral As Boolean,  _
                    ByVal Opc_ImpArqueoSimple As Boolean,  _
                    ByVal Opc_ImpArqueoUnaSolaVez As Boolean,  _
                    ByVal Opc_CerrarTurno As Boolean,  _
                    ByVal Opc_CerrarDia As Boolean,  _
                    ByVal Opc_ConfInformesAut As Boolean,  _
                    ByVal Opc_LiquidacionCamareros As Boolean,  _
                    ByVal Opc_ConceptosCaja As Boolean,  _
                    ByVal Opc_Deposito As Boolean,  _
                    ByVal Opc_CajonEnCaja As Boolean,  _
                    ByVal Opc_AnularApunte As Boolean,  _
                    ByVal Opc_NoBorrar_SiComprobante As Boolean,  _
                    ByVal Opc_Fra_Rectificativas As Boolean,  _
                    ByVal Empleado_Vendedor As Boolean,  _
                    ByVal Supervisor_CP As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Handy_Modif_Precio As Boolean,  _
                    ByVal Handy_Unidades_Negativas As Boolean,  _
                    ByVal Handy_Anular_Linea_Envio_Cocina As Boolean,  _
                    ByVal Handy_Anular_Linea As Boolean,  _
                    ByVal Handy_Traspaso_Mesas As Boolean,  _
                    ByVal Handy_Invitacion As Boolean,  _
                    ByVal Handy_Anular_Linea_Comprobante As Boolean,  _
                    ByVal Handy_Emitir_Ticket As Boolean,  _
                    ByVal Handy_Emitir_Comprobante As Boolean,  _
                    ByVal Opc_ConsultaSaldo As Boolean,  _
                    ByVal Opc_CargaTarjeta As Boolean,  _
                    ByVal Opc_Encargos As Boolean,  _
                    ByVal Activar_passWord_Presencia As Boolean,  _
                    ByVal Acceso_Informes As Boolean,  _
                    ByVal Opc_UtilidadExterna As Boolean,  _
                    ByVal Opc_EnvioSMS As Boolean,  _
                    ByVal Opc_Cierres_Centralizados As Boolean,  _
                    ByVal Opc_BorradorConsumiciones As Boolean,  _
                    ByVal Opc_BorradorGuardarropa As Boolean,  _
                    ByVal Opc_InformesAutomaticos As Boolean,  _
                    ByVal Opc_Planning As Boolean,  _
                    ByVal Opc_Rtf_FichasTecnicas As Boolean,  _
                    ByVal Handy_P1_P5 As Boolean,  _
                    ByVal Handy_SepararComanda As Boolean,  _
                    ByVal Opc_ModifArqueoUnaVez As Boolean,  _
                    ByVal Opc_ChequeRegalo As Boolean,  _
                    ByVal Opc_ReservasTyC As Boolean,  _
                    ByVal Opc_Arreglos As Boolean,  _
                    ByVal Opc_UtilidadesCajonAut As Boolean,  _
                    ByVal Opc_ResumenSaldos As Boolean,  _
                    ByVal Opc_DesconexionHandys As Boolean,  _
                    ByVal Opc_VariarUniEnviadasCocina As Boolean,  _
                    ByVal Handy_VariarUniEnviadasCocina As Boolean,  _
                    ByVal Opc_VariarUniComprobante As Boolean,  _
                    ByVal Handy_VariarUniComprobante As Boolean,  _
                    ByVal Opc_AnularLineaComandaAparcada As Boolean,  _
                    ByVal Handy_AnularLineaComandaAparcada As Boolean,  _
                    ByVal Opc_VariarPrecioComprobante As Boolean,  _
                    ByVal Handy_VariarPrecioComprobante As Boolean,  _
                    ByVal Impresora_Cajon As Decimal,  _
                    ByVal Permiso_Para_Modificar_CP As Boolean,  _
                    ByVal Opc_Anular_SubLineaEnviadaCocina As Boolean,  _
                    ByVal Handy_Anular_SubLineaEnviadaCocina As Boolean,  _
                    ByVal Opc_Anular_SubLineaComandaAparcada As Boolean,  _
                    ByVal Handy_Anular_SubLineaComandaAparcada As Boolean,  _
                    ByVal Opc_Anular_SubLineaEmisionComprobante As Boolean,  _
                    ByVal Handy_Anular_SubLineaEmisionComprobante As Boolean,  _
                    ByVal SeguridadCajonAutomatico As Integer,  _
                    ByVal SeguridadSMARTtill As Integer,  _
                    ByVal Opc_ReabrirTurnos As Boolean,  _
                    ByVal Opc_ModificarClientes As Boolean,  _
                    ByVal Opc_EstadisticaVentas As Boolean,  _
                    ByVal TipoJornada_CP As Decimal,  _
                    ByVal Horas_LunesCP As Decimal,  _
                    ByVal HorasPactadas_LuneasCP As Decimal,  _
                    ByVal Horas_MartesCP As Decimal,  _
                    ByVal HorasPactadas_MartesCP As Decimal,  _
                    ByVal Horas_MiercolesCP As Decimal,  _
                    ByVal HorasPactadas_MiercolesCP As Decimal,  _
                    ByVal Horas_JuevesCP As Decimal,  _
                    ByVal HorasPactadas_JuevesCP As Decimal,  _
                    ByVal Horas_ViernesCP As Decimal,  _
                    ByVal HorasPactadas_ViernesCP As Decimal,  _
                    ByVal Horas_SabadoCP As Decimal,  _
                    ByVal HorasPactadas_SabadoCP As Decimal,  _
                    ByVal Horas_DomingoCP As Decimal,  _
                    ByVal HorasPactadas_DomingoCP As Decimal,  _
                    ByVal TotalHoras As Decimal,  _
                    ByVal TotalHorasParciales As Decimal,  _
                    ByVal RestriccCambioFechaInf As Boolean,  _
                    ByVal NuevosPermisos As String,  _
                    ByVal PerfilInformes As Decimal,  _
                    ByVal SoloInformesDelPerfil As Boolean,  _
                    ByVal SoloAccesoInformesBackOfficeWeb As Boolean,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal Cuenta_Corriente As String,  _
                    ByVal BIC As String,  _
                    ByVal Nombre_ListadosControlPresencia As String,  _
                    ByVal CodigoEmpleado_Timenet As String,  _
                    ByVal Nexus_StaffId As Integer,  _
                    ByVal Nexus_StaffName As String,  _
                    ByVal Nexus_StaffReviewsURL As String) As CamarerosRow
            Dim rowCamarerosRow As CamarerosRow = CType(Me.NewRow,CamarerosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Nif, Tel_Fijo, Tel_Movil, E_Mail, Tipo_Comision, Tipo_Empleado, PassWord, Activar_PassWord, Con_Presencia, Zurdo, Codigo_Pulsera, Ruta_Grafico, Nombre_Abrev1, Nombre_Abrev2, Opc_AnularLinea, Opc_DtoLinea, Opc_Cobros, Opc_OtrasOpciones, Opc_TicketsFactura, Opc_TraspasoMesas, Opc_BorrarTicket, Opc_Invitacion, Opc_Dto, Opc_Propina, Opc_Cajon, Opc_TransferenciaPago, Opc_RepetirTicket, Opc_Caja, Opc_Personal, Opc_AbonoTicket, Opc_Utilidades, Opc_Precio, Opc_Comprobante, Opc_DividirFactura, Opc_Regalo, Opc_SepararFacturas, Opc_Recargo, Opc_AbonoPorLinea, Opc_AnularLineaCocina, Opc_ModificarPrecio, Supervisor, Opc_Reservas, Opc_VerBorrarCaja, Opc_Informes, Opc_ConsultaDocumentos, Opc_ApuntesCaja, Opc_Cierres, Opc_Arqueo, Opc_ImpArqueoCiego, Opc_ImpArqueoGeneral, Opc_ImpArqueoSimple, Opc_ImpArqueoUnaSolaVez, Opc_CerrarTurno, Opc_CerrarDia, Opc_ConfInformesAut, Opc_LiquidacionCamareros, Opc_ConceptosCaja, Opc_Deposito, Opc_CajonEnCaja, Opc_AnularApunte, Opc_NoBorrar_SiComprobante, Opc_Fra_Rectificativas, Empleado_Vendedor, Supervisor_CP, Observaciones, Handy_Modif_Precio, Handy_Unidades_Negativas, Handy_Anular_Linea_Envio_Cocina, Handy_Anular_Linea, Handy_Traspaso_Mesas, Handy_Invitacion, Handy_Anular_Linea_Comprobante, Handy_Emitir_Ticket, Handy_Emitir_Comprobante, Opc_ConsultaSaldo, Opc_CargaTarjeta, Opc_Encargos, Activar_passWord_Presencia, Acceso_Informes, Opc_UtilidadExterna, Opc_EnvioSMS, Opc_Cierres_Centralizados, Opc_BorradorConsumiciones, Opc_BorradorGuardarropa, Opc_InformesAutomaticos, Opc_Planning, Opc_Rtf_FichasTecnicas, Handy_P1_P5, Handy_SepararComanda, Opc_ModifArqueoUnaVez, Opc_ChequeRegalo, Opc_ReservasTyC, Opc_Arreglos, Opc_UtilidadesCajonAut, Opc_ResumenSaldos, Opc_DesconexionHandys, Opc_VariarUniEnviadasCocina, Handy_VariarUniEnviadasCocina, Opc_VariarUniComprobante, Handy_VariarUniComprobante, Opc_AnularLineaComandaAparcada, Handy_AnularLineaComandaAparcada, Opc_VariarPrecioComprobante, Handy_VariarPrecioComprobante, Impresora_Cajon, Permiso_Para_Modificar_CP, Opc_Anular_SubLineaEnviadaCocina, Handy_Anular_SubLineaEnviadaCocina, Opc_Anular_SubLineaComandaAparcada, Handy_Anular_SubLineaComandaAparcada, Opc_Anular_SubLineaEmisionComprobante, Handy_Anular_SubLineaEmisionComprobante, SeguridadCajonAutomatico, SeguridadSMARTtill, Opc_ReabrirTurnos, Opc_ModificarClientes, Opc_EstadisticaVentas, TipoJornada_CP, Horas_LunesCP, HorasPactadas_LuneasCP, Horas_MartesCP, HorasPactadas_MartesCP, Horas_MiercolesCP, HorasPactadas_MiercolesCP, Horas_JuevesCP, HorasPactadas_JuevesCP, Horas_ViernesCP, HorasPactadas_ViernesCP, Horas_SabadoCP, HorasPactadas_SabadoCP, Horas_DomingoCP, HorasPactadas_DomingoCP, TotalHoras, TotalHorasParciales, RestriccCambioFechaInf, NuevosPermisos, PerfilInformes, SoloInformesDelPerfil, SoloAccesoInformesBackOfficeWeb, Inicio_Cta_IBAN, Cuenta_Corriente, BIC, Nombre_ListadosControlPresencia, CodigoEmpleado_Timenet, Nexus_StaffId, Nexus_StaffName, Nexus_StaffReviewsURL}
            rowCamarerosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCamarerosRow)
            Return rowCamarerosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As CamarerosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),CamarerosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CamarerosDataTable = CType(MyBase.Clone,CamarerosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CamarerosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnTel_Fijo = MyBase.Columns("Tel_Fijo")
            Me.columnTel_Movil = MyBase.Columns("Tel_Movil")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnTipo_Comision = MyBase.Columns("Tipo_Comision")
            Me.columnTipo_Empleado = MyBase.Columns("Tipo_Empleado")
            Me.columnPassWord = MyBase.Columns("PassWord")
            Me.columnActivar_PassWord = MyBase.Columns("Activar_PassWord")
            Me.columnCon_Presencia = MyBase.Columns("Con_Presencia")
            Me.columnZurdo = MyBase.Columns("Zurdo")
            Me.columnCodigo_Pulsera = MyBase.Columns("Codigo_Pulsera")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnNombre_Abrev1 = MyBase.Columns("Nombre_Abrev1")
            Me.columnNombre_Abrev2 = MyBase.Columns("Nombre_Abrev2")
            Me.columnOpc_AnularLinea = MyBase.Columns("Opc_AnularLinea")
            Me.columnOpc_DtoLinea = MyBase.Columns("Opc_DtoLinea")
            Me.columnOpc_Cobros = MyBase.Columns("Opc_Cobros")
            Me.columnOpc_OtrasOpciones = MyBase.Columns("Opc_OtrasOpciones")
            Me.columnOpc_TicketsFactura = MyBase.Columns("Opc_TicketsFactura")
            Me.columnOpc_TraspasoMesas = MyBase.Columns("Opc_TraspasoMesas")
            Me.columnOpc_BorrarTicket = MyBase.Columns("Opc_BorrarTicket")
            Me.columnOpc_Invitacion = MyBase.Columns("Opc_Invitacion")
            Me.columnOpc_Dto = MyBase.Columns("Opc_Dto")
            Me.columnOpc_Propina = MyBase.Columns("Opc_Propina")
            Me.columnOpc_Cajon = MyBase.Columns("Opc_Cajon")
            Me.columnOpc_TransferenciaPago = MyBase.Columns("Opc_TransferenciaPago")
            Me.columnOpc_RepetirTicket = MyBase.Columns("Opc_RepetirTicket")
            Me.columnOpc_Caja = MyBase.Columns("Opc_Caja")
            Me.columnOpc_Personal = MyBase.Columns("Opc_Personal")
            Me.columnOpc_AbonoTicket = MyBase.Columns("Opc_AbonoTicket")
            Me.columnOpc_Utilidades = MyBase.Columns("Opc_Utilidades")
            Me.columnOpc_Precio = MyBase.Columns("Opc_Precio")
            Me.columnOpc_Comprobante = MyBase.Columns("Opc_Comprobante")
            Me.columnOpc_DividirFactura = MyBase.Columns("Opc_DividirFactura")
            Me.columnOpc_Regalo = MyBase.Columns("Opc_Regalo")
            Me.columnOpc_SepararFacturas = MyBase.Columns("Opc_SepararFacturas")
            Me.columnOpc_Recargo = MyBase.Columns("Opc_Recargo")
            Me.columnOpc_AbonoPorLinea = MyBase.Columns("Opc_AbonoPorLinea")
            Me.columnOpc_AnularLineaCocina = MyBase.Columns("Opc_AnularLineaCocina")
            Me.columnOpc_ModificarPrecio = MyBase.Columns("Opc_ModificarPrecio")
            Me.columnSupervisor = MyBase.Columns("Supervisor")
            Me.columnOpc_Reservas = MyBase.Columns("Opc_Reservas")
            Me.columnOpc_VerBorrarCaja = MyBase.Columns("Opc_VerBorrarCaja")
            Me.columnOpc_Informes = MyBase.Columns("Opc_Informes")
            Me.columnOpc_ConsultaDocumentos = MyBase.Columns("Opc_ConsultaDocumentos")
            Me.columnOpc_ApuntesCaja = MyBase.Columns("Opc_ApuntesCaja")
            Me.columnOpc_Cierres = MyBase.Columns("Opc_Cierres")
            Me.columnOpc_Arqueo = MyBase.Columns("Opc_Arqueo")
            Me.columnOpc_ImpArqueoCiego = MyBase.Columns("Opc_ImpArqueoCiego")
            Me.columnOpc_ImpArqueoGeneral = MyBase.Columns("Opc_ImpArqueoGeneral")
            Me.columnOpc_ImpArqueoSimple = MyBase.Columns("Opc_ImpArqueoSimple")
            Me.columnOpc_ImpArqueoUnaSolaVez = MyBase.Columns("Opc_ImpArqueoUnaSolaVez")
            Me.columnOpc_CerrarTurno = MyBase.Columns("Opc_CerrarTurno")
            Me.columnOpc_CerrarDia = MyBase.Columns("Opc_CerrarDia")
            Me.columnOpc_ConfInformesAut = MyBase.Columns("Opc_ConfInformesAut")
            Me.columnOpc_LiquidacionCamareros = MyBase.Columns("Opc_LiquidacionCamareros")
            Me.columnOpc_ConceptosCaja = MyBase.Columns("Opc_ConceptosCaja")
            Me.columnOpc_Deposito = MyBase.Columns("Opc_Deposito")
            Me.columnOpc_CajonEnCaja = MyBase.Columns("Opc_CajonEnCaja")
            Me.columnOpc_AnularApunte = MyBase.Columns("Opc_AnularApunte")
            Me.columnOpc_NoBorrar_SiComprobante = MyBase.Columns("Opc_NoBorrar_SiComprobante")
            Me.columnOpc_Fra_Rectificativas = MyBase.Columns("Opc_Fra_Rectificativas")
            Me.columnEmpleado_Vendedor = MyBase.Columns("Empleado_Vendedor")
            Me.columnSupervisor_CP = MyBase.Columns("Supervisor_CP")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnHandy_Modif_Precio = MyBase.Columns("Handy_Modif_Precio")
            Me.columnHandy_Unidades_Negativas = MyBase.Columns("Handy_Unidades_Negativas")
            Me.columnHandy_Anular_Linea_Envio_Cocina = MyBase.Columns("Handy_Anular_Linea_Envio_Cocina")
            Me.columnHandy_Anular_Linea = MyBase.Columns("Handy_Anular_Linea")
            Me.columnHandy_Traspaso_Mesas = MyBase.Columns("Handy_Traspaso_Mesas")
            Me.columnHandy_Invitacion = MyBase.Columns("Handy_Invitacion")
            Me.columnHandy_Anular_Linea_Comprobante = MyBase.Columns("Handy_Anular_Linea_Comprobante")
            Me.columnHandy_Emitir_Ticket = MyBase.Columns("Handy_Emitir_Ticket")
            Me.columnHandy_Emitir_Comprobante = MyBase.Columns("Handy_Emitir_Comprobante")
            Me.columnOpc_ConsultaSaldo = MyBase.Columns("Opc_ConsultaSaldo")
            Me.columnOpc_CargaTarjeta = MyBase.Columns("Opc_CargaTarjeta")
            Me.columnOpc_Encargos = MyBase.Columns("Opc_Encargos")
            Me.columnActivar_passWord_Presencia = MyBase.Columns("Activar_passWord_Presencia")
            Me.columnAcceso_Informes = MyBase.Columns("Acceso_Informes")
            Me.columnOpc_UtilidadExterna = MyBase.Columns("Opc_UtilidadExterna")
            Me.columnOpc_EnvioSMS = MyBase.Columns("Opc_EnvioSMS")
            Me.columnOpc_Cierres_Centralizados = MyBase.Columns("Opc_Cierres_Centralizados")
            Me.columnOpc_BorradorConsumiciones = MyBase.Columns("Opc_BorradorConsumiciones")
            Me.columnOpc_BorradorGuardarropa = MyBase.Columns("Opc_BorradorGuardarropa")
            Me.columnOpc_InformesAutomaticos = MyBase.Columns("Opc_InformesAutomaticos")
            Me.columnOpc_Planning = MyBase.Columns("Opc_Planning")
            Me.columnOpc_Rtf_FichasTecnicas = MyBase.Columns("Opc_Rtf_FichasTecnicas")
            Me.columnHandy_P1_P5 = MyBase.Columns("Handy_P1_P5")
            Me.columnHandy_SepararComanda = MyBase.Columns("Handy_SepararComanda")
            Me.columnOpc_ModifArqueoUnaVez = MyBase.Columns("Opc_ModifArqueoUnaVez")
            Me.columnOpc_ChequeRegalo = MyBase.Columns("Opc_ChequeRegalo")
            Me.columnOpc_ReservasTyC = MyBase.Columns("Opc_ReservasTyC")
            Me.columnOpc_Arreglos = MyBase.Columns("Opc_Arreglos")
            Me.columnOpc_UtilidadesCajonAut = MyBase.Columns("Opc_UtilidadesCajonAut")
            Me.columnOpc_ResumenSaldos = MyBase.Columns("Opc_ResumenSaldos")
            Me.columnOpc_DesconexionHandys = MyBase.Columns("Opc_DesconexionHandys")
            Me.columnOpc_VariarUniEnviadasCocina = MyBase.Columns("Opc_VariarUniEnviadasCocina")
            Me.columnHandy_VariarUniEnviadasCocina = MyBase.Columns("Handy_VariarUniEnviadasCocina")
            Me.columnOpc_VariarUniComprobante = MyBase.Columns("Opc_VariarUniComprobante")
            Me.columnHandy_VariarUniComprobante = MyBase.Columns("Handy_VariarUniComprobante")
            Me.columnOpc_AnularLineaComandaAparcada = MyBase.Columns("Opc_AnularLineaComandaAparcada")
            Me.columnHandy_AnularLineaComandaAparcada = MyBase.Columns("Handy_AnularLineaComandaAparcada")
            Me.columnOpc_VariarPrecioComprobante = MyBase.Columns("Opc_VariarPrecioComprobante")
            Me.columnHandy_VariarPrecioComprobante = MyBase.Columns("Handy_VariarPrecioComprobante")
            Me.columnImpresora_Cajon = MyBase.Columns("Impresora_Cajon")
            Me.columnPermiso_Para_Modificar_CP = MyBase.Columns("Permiso_Para_Modificar_CP")
            Me.columnOpc_Anular_SubLineaEnviadaCocina = MyBase.Columns("Opc_Anular_SubLineaEnviadaCocina")
            Me.columnHandy_Anular_SubLineaEnviadaCocina = MyBase.Columns("Handy_Anular_SubLineaEnviadaCocina")
            Me.columnOpc_Anular_SubLineaComandaAparcada = MyBase.Columns("Opc_Anular_SubLineaComandaAparcada")
            Me.columnHandy_Anular_SubLineaComandaAparcada = MyBase.Columns("Handy_Anular_SubLineaComandaAparcada")
            Me.columnOpc_Anular_SubLineaEmisionComprobante = MyBase.Columns("Opc_Anular_SubLineaEmisionComprobante")
            Me.columnHandy_Anular_SubLineaEmisionComprobante = MyBase.Columns("Handy_Anular_SubLineaEmisionComprobante")
            Me.columnSeguridadCajonAutomatico = MyBase.Columns("SeguridadCajonAutomatico")
            Me.columnSeguridadSMARTtill = MyBase.Columns("SeguridadSMARTtill")
            Me.columnOpc_ReabrirTurnos = MyBase.Columns("Opc_ReabrirTurnos")
            Me.columnOpc_ModificarClientes = MyBase.Columns("Opc_ModificarClientes")
            Me.columnOpc_EstadisticaVentas = MyBase.Columns("Opc_EstadisticaVentas")
            Me.columnTipoJornada_CP = MyBase.Columns("TipoJornada_CP")
            Me.columnHoras_LunesCP = MyBase.Columns("Horas_LunesCP")
            Me.columnHorasPactadas_LuneasCP = MyBase.Columns("HorasPactadas_LuneasCP")
            Me.columnHoras_MartesCP = MyBase.Columns("Horas_MartesCP")
            Me.columnHorasPactadas_MartesCP = MyBase.Columns("HorasPactadas_MartesCP")
            Me.columnHoras_MiercolesCP = MyBase.Columns("Horas_MiercolesCP")
            Me.columnHorasPactadas_MiercolesCP = MyBase.Columns("HorasPactadas_MiercolesCP")
            Me.columnHoras_JuevesCP = MyBase.Columns("Horas_JuevesCP")
            Me.columnHorasPactadas_JuevesCP = MyBase.Columns("HorasPactadas_JuevesCP")
            Me.columnHoras_ViernesCP = MyBase.Columns("Horas_ViernesCP")
            Me.columnHorasPactadas_ViernesCP = MyBase.Columns("HorasPactadas_ViernesCP")
            Me.columnHoras_SabadoCP = MyBase.Columns("Horas_SabadoCP")
            Me.columnHorasPactadas_SabadoCP = MyBase.Columns("HorasPactadas_SabadoCP")
            Me.columnHoras_DomingoCP = MyBase.Columns("Horas_DomingoCP")
            Me.columnHorasPactadas_DomingoCP = MyBase.Columns("HorasPactadas_DomingoCP")
            Me.columnTotalHoras = MyBase.Columns("TotalHoras")
            Me.columnTotalHorasParciales = MyBase.Columns("TotalHorasParciales")
            Me.columnRestriccCambioFechaInf = MyBase.Columns("RestriccCambioFechaInf")
            Me.columnNuevosPermisos = MyBase.Columns("NuevosPermisos")
            Me.columnPerfilInformes = MyBase.Columns("PerfilInformes")
            Me.columnSoloInformesDelPerfil = MyBase.Columns("SoloInformesDelPerfil")
            Me.columnSoloAccesoInformesBackOfficeWeb = MyBase.Columns("SoloAccesoInformesBackOfficeWeb")
            Me.columnInicio_Cta_IBAN = MyBase.Columns("Inicio_Cta_IBAN")
            Me.columnCuenta_Corriente = MyBase.Columns("Cuenta_Corriente")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnNombre_ListadosControlPresencia = MyBase.Columns("Nombre_ListadosControlPresencia")
            Me.columnCodigoEmpleado_Timenet = MyBase.Columns("CodigoEmpleado_Timenet")
            Me.columnNexus_StaffId = MyBase.Columns("Nexus_StaffId")
            Me.columnNexus_StaffName = MyBase.Columns("Nexus_StaffName")
            Me.columnNexus_StaffReviewsURL = MyBase.Columns("Nexus_StaffReviewsURL")
        End Sub
        
    End Class
    
End Class
