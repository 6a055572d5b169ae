Option Strict Off
Option Explicit On

' Typed DataSet DsCamareros: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCamareros

    Public Delegate Sub CamarerosRowChangeEventHandler(ByVal sender As Object, ByVal e As CamarerosRowChangeEvent)

    Public Delegate Sub Camareros_AccesoInformesRowChangeEventHandler(ByVal sender As Object, ByVal e As Camareros_AccesoInformesRowChangeEvent)

    Public Delegate Sub Camareros_ExtrasControlPresenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As Camareros_ExtrasControlPresenciaRowChangeEvent)

    Public Delegate Sub StaffReviewsRowChangeEventHandler(ByVal sender As Object, ByVal e As StaffReviewsRowChangeEvent)

    Partial Public Class CamarerosDataTable

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property Tipo_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comision
            End Get
        End Property

        Public ReadOnly Property Tipo_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Empleado
            End Get
        End Property

        Public ReadOnly Property PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property

        Public ReadOnly Property Activar_PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_PassWord
            End Get
        End Property

        Public ReadOnly Property Con_PresenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Presencia
            End Get
        End Property

        Public ReadOnly Property ZurdoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZurdo
            End Get
        End Property

        Public ReadOnly Property Codigo_PulseraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pulsera
            End Get
        End Property

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Nombre_Abrev1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Abrev1
            End Get
        End Property

        Public ReadOnly Property Nombre_Abrev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Abrev2
            End Get
        End Property

        Public ReadOnly Property Opc_AnularLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_AnularLinea
            End Get
        End Property

        Public ReadOnly Property Opc_DtoLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_DtoLinea
            End Get
        End Property

        Public ReadOnly Property Opc_CobrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Cobros
            End Get
        End Property

        Public ReadOnly Property Opc_OtrasOpcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_OtrasOpciones
            End Get
        End Property

        Public ReadOnly Property Opc_TicketsFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_TicketsFactura
            End Get
        End Property

        Public ReadOnly Property Opc_TraspasoMesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_TraspasoMesas
            End Get
        End Property

        Public ReadOnly Property Opc_BorrarTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_BorrarTicket
            End Get
        End Property

        Public ReadOnly Property Opc_InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Invitacion
            End Get
        End Property

        Public ReadOnly Property Opc_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Dto
            End Get
        End Property

        Public ReadOnly Property Opc_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Propina
            End Get
        End Property

        Public ReadOnly Property Opc_CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Cajon
            End Get
        End Property

        Public ReadOnly Property Opc_TransferenciaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_TransferenciaPago
            End Get
        End Property

        Public ReadOnly Property Opc_RepetirTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_RepetirTicket
            End Get
        End Property

        Public ReadOnly Property Opc_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Caja
            End Get
        End Property

        Public ReadOnly Property Opc_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Personal
            End Get
        End Property

        Public ReadOnly Property Opc_AbonoTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_AbonoTicket
            End Get
        End Property

        Public ReadOnly Property Opc_UtilidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Utilidades
            End Get
        End Property

        Public ReadOnly Property Opc_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Precio
            End Get
        End Property

        Public ReadOnly Property Opc_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Comprobante
            End Get
        End Property

        Public ReadOnly Property Opc_DividirFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_DividirFactura
            End Get
        End Property

        Public ReadOnly Property Opc_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Regalo
            End Get
        End Property

        Public ReadOnly Property Opc_SepararFacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_SepararFacturas
            End Get
        End Property

        Public ReadOnly Property Opc_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Recargo
            End Get
        End Property

        Public ReadOnly Property Opc_AbonoPorLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_AbonoPorLinea
            End Get
        End Property

        Public ReadOnly Property Opc_AnularLineaCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_AnularLineaCocina
            End Get
        End Property

        Public ReadOnly Property Opc_ModificarPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ModificarPrecio
            End Get
        End Property

        Public ReadOnly Property SupervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupervisor
            End Get
        End Property

        Public ReadOnly Property Opc_ReservasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Reservas
            End Get
        End Property

        Public ReadOnly Property Opc_VerBorrarCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_VerBorrarCaja
            End Get
        End Property

        Public ReadOnly Property Opc_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Informes
            End Get
        End Property

        Public ReadOnly Property Opc_ConsultaDocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ConsultaDocumentos
            End Get
        End Property

        Public ReadOnly Property Opc_ApuntesCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ApuntesCaja
            End Get
        End Property

        Public ReadOnly Property Opc_CierresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Cierres
            End Get
        End Property

        Public ReadOnly Property Opc_ArqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Arqueo
            End Get
        End Property

        Public ReadOnly Property Opc_ImpArqueoCiegoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ImpArqueoCiego
            End Get
        End Property

        Public ReadOnly Property Opc_ImpArqueoGeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ImpArqueoGeneral
            End Get
        End Property

        Public ReadOnly Property Opc_ImpArqueoSimpleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ImpArqueoSimple
            End Get
        End Property

        Public ReadOnly Property Opc_ImpArqueoUnaSolaVezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ImpArqueoUnaSolaVez
            End Get
        End Property

        Public ReadOnly Property Opc_CerrarTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_CerrarTurno
            End Get
        End Property

        Public ReadOnly Property Opc_CerrarDiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_CerrarDia
            End Get
        End Property

        Public ReadOnly Property Opc_ConfInformesAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ConfInformesAut
            End Get
        End Property

        Public ReadOnly Property Opc_LiquidacionCamarerosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_LiquidacionCamareros
            End Get
        End Property

        Public ReadOnly Property Opc_ConceptosCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ConceptosCaja
            End Get
        End Property

        Public ReadOnly Property Opc_DepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Deposito
            End Get
        End Property

        Public ReadOnly Property Opc_CajonEnCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_CajonEnCaja
            End Get
        End Property

        Public ReadOnly Property Opc_AnularApunteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_AnularApunte
            End Get
        End Property

        Public ReadOnly Property Opc_NoBorrar_SiComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_NoBorrar_SiComprobante
            End Get
        End Property

        Public ReadOnly Property Opc_Fra_RectificativasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Fra_Rectificativas
            End Get
        End Property

        Public ReadOnly Property Empleado_VendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Vendedor
            End Get
        End Property

        Public ReadOnly Property Supervisor_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupervisor_CP
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        Public ReadOnly Property Handy_Modif_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Modif_Precio
            End Get
        End Property

        Public ReadOnly Property Handy_Unidades_NegativasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Unidades_Negativas
            End Get
        End Property

        Public ReadOnly Property Handy_Anular_Linea_Envio_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Anular_Linea_Envio_Cocina
            End Get
        End Property

        Public ReadOnly Property Handy_Anular_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Anular_Linea
            End Get
        End Property

        Public ReadOnly Property Handy_Traspaso_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Traspaso_Mesas
            End Get
        End Property

        Public ReadOnly Property Handy_InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Invitacion
            End Get
        End Property

        Public ReadOnly Property Handy_Anular_Linea_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Anular_Linea_Comprobante
            End Get
        End Property

        Public ReadOnly Property Handy_Emitir_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Emitir_Ticket
            End Get
        End Property

        Public ReadOnly Property Handy_Emitir_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Emitir_Comprobante
            End Get
        End Property

        Public ReadOnly Property Opc_ConsultaSaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ConsultaSaldo
            End Get
        End Property

        Public ReadOnly Property Opc_CargaTarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_CargaTarjeta
            End Get
        End Property

        Public ReadOnly Property Opc_EncargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Encargos
            End Get
        End Property

        Public ReadOnly Property Activar_passWord_PresenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_passWord_Presencia
            End Get
        End Property

        Public ReadOnly Property Acceso_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcceso_Informes
            End Get
        End Property

        Public ReadOnly Property Opc_UtilidadExternaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_UtilidadExterna
            End Get
        End Property

        Public ReadOnly Property Opc_EnvioSMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_EnvioSMS
            End Get
        End Property

        Public ReadOnly Property Opc_Cierres_CentralizadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Cierres_Centralizados
            End Get
        End Property

        Public ReadOnly Property Opc_BorradorConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_BorradorConsumiciones
            End Get
        End Property

        Public ReadOnly Property Opc_BorradorGuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_BorradorGuardarropa
            End Get
        End Property

        Public ReadOnly Property Opc_InformesAutomaticosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_InformesAutomaticos
            End Get
        End Property

        Public ReadOnly Property Opc_PlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Planning
            End Get
        End Property

        Public ReadOnly Property Opc_Rtf_FichasTecnicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Rtf_FichasTecnicas
            End Get
        End Property

        Public ReadOnly Property Handy_P1_P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_P1_P5
            End Get
        End Property

        Public ReadOnly Property Handy_SepararComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_SepararComanda
            End Get
        End Property

        Public ReadOnly Property Opc_ModifArqueoUnaVezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ModifArqueoUnaVez
            End Get
        End Property

        Public ReadOnly Property Opc_ChequeRegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ChequeRegalo
            End Get
        End Property

        Public ReadOnly Property Opc_ReservasTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ReservasTyC
            End Get
        End Property

        Public ReadOnly Property Opc_ArreglosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Arreglos
            End Get
        End Property

        Public ReadOnly Property Opc_UtilidadesCajonAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_UtilidadesCajonAut
            End Get
        End Property

        Public ReadOnly Property Opc_ResumenSaldosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ResumenSaldos
            End Get
        End Property

        Public ReadOnly Property Opc_DesconexionHandysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_DesconexionHandys
            End Get
        End Property

        Public ReadOnly Property Opc_VariarUniEnviadasCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_VariarUniEnviadasCocina
            End Get
        End Property

        Public ReadOnly Property Handy_VariarUniEnviadasCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_VariarUniEnviadasCocina
            End Get
        End Property

        Public ReadOnly Property Opc_VariarUniComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_VariarUniComprobante
            End Get
        End Property

        Public ReadOnly Property Handy_VariarUniComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_VariarUniComprobante
            End Get
        End Property

        Public ReadOnly Property Opc_AnularLineaComandaAparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_AnularLineaComandaAparcada
            End Get
        End Property

        Public ReadOnly Property Handy_AnularLineaComandaAparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_AnularLineaComandaAparcada
            End Get
        End Property

        Public ReadOnly Property Opc_VariarPrecioComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_VariarPrecioComprobante
            End Get
        End Property

        Public ReadOnly Property Handy_VariarPrecioComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_VariarPrecioComprobante
            End Get
        End Property

        Public ReadOnly Property Impresora_CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Cajon
            End Get
        End Property

        Public ReadOnly Property Permiso_Para_Modificar_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermiso_Para_Modificar_CP
            End Get
        End Property

        Public ReadOnly Property Opc_Anular_SubLineaEnviadaCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Anular_SubLineaEnviadaCocina
            End Get
        End Property

        Public ReadOnly Property Handy_Anular_SubLineaEnviadaCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Anular_SubLineaEnviadaCocina
            End Get
        End Property

        Public ReadOnly Property Opc_Anular_SubLineaComandaAparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Anular_SubLineaComandaAparcada
            End Get
        End Property

        Public ReadOnly Property Handy_Anular_SubLineaComandaAparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Anular_SubLineaComandaAparcada
            End Get
        End Property

        Public ReadOnly Property Opc_Anular_SubLineaEmisionComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Anular_SubLineaEmisionComprobante
            End Get
        End Property

        Public ReadOnly Property Handy_Anular_SubLineaEmisionComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandy_Anular_SubLineaEmisionComprobante
            End Get
        End Property

        Public ReadOnly Property SeguridadCajonAutomaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeguridadCajonAutomatico
            End Get
        End Property

        Public ReadOnly Property SeguridadSMARTtillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeguridadSMARTtill
            End Get
        End Property

        Public ReadOnly Property Opc_ReabrirTurnosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ReabrirTurnos
            End Get
        End Property

        Public ReadOnly Property Opc_ModificarClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_ModificarClientes
            End Get
        End Property

        Public ReadOnly Property Opc_EstadisticaVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_EstadisticaVentas
            End Get
        End Property

        Public ReadOnly Property TipoJornada_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoJornada_CP
            End Get
        End Property

        Public ReadOnly Property Horas_LunesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_LunesCP
            End Get
        End Property

        Public ReadOnly Property HorasPactadas_LuneasCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas_LuneasCP
            End Get
        End Property

        Public ReadOnly Property Horas_MartesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_MartesCP
            End Get
        End Property

        Public ReadOnly Property HorasPactadas_MartesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas_MartesCP
            End Get
        End Property

        Public ReadOnly Property Horas_MiercolesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_MiercolesCP
            End Get
        End Property

        Public ReadOnly Property HorasPactadas_MiercolesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas_MiercolesCP
            End Get
        End Property

        Public ReadOnly Property Horas_JuevesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_JuevesCP
            End Get
        End Property

        Public ReadOnly Property HorasPactadas_JuevesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas_JuevesCP
            End Get
        End Property

        Public ReadOnly Property Horas_ViernesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_ViernesCP
            End Get
        End Property

        Public ReadOnly Property HorasPactadas_ViernesCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas_ViernesCP
            End Get
        End Property

        Public ReadOnly Property Horas_SabadoCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_SabadoCP
            End Get
        End Property

        Public ReadOnly Property HorasPactadas_SabadoCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas_SabadoCP
            End Get
        End Property

        Public ReadOnly Property Horas_DomingoCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_DomingoCP
            End Get
        End Property

        Public ReadOnly Property HorasPactadas_DomingoCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas_DomingoCP
            End Get
        End Property

        Public ReadOnly Property TotalHorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHoras
            End Get
        End Property

        Public ReadOnly Property TotalHorasParcialesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHorasParciales
            End Get
        End Property

        Public ReadOnly Property RestriccCambioFechaInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestriccCambioFechaInf
            End Get
        End Property

        Public ReadOnly Property NuevosPermisosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNuevosPermisos
            End Get
        End Property

        Public ReadOnly Property PerfilInformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfilInformes
            End Get
        End Property

        Public ReadOnly Property SoloInformesDelPerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoloInformesDelPerfil
            End Get
        End Property

        Public ReadOnly Property SoloAccesoInformesBackOfficeWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoloAccesoInformesBackOfficeWeb
            End Get
        End Property

        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property Nombre_ListadosControlPresenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_ListadosControlPresencia
            End Get
        End Property

        Public ReadOnly Property CodigoEmpleado_TimenetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoEmpleado_Timenet
            End Get
        End Property

        Public ReadOnly Property Nexus_StaffIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_StaffId
            End Get
        End Property

        Public ReadOnly Property Nexus_StaffNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_StaffName
            End Get
        End Property

        Public ReadOnly Property Nexus_StaffReviewsURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_StaffReviewsURL
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CamarerosRow
            Get
                Return CType(Me.Rows(index),CamarerosRow)
            End Get
        End Property

        Public Overloads Sub AddCamarerosRow(ByVal row As CamarerosRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewCamarerosRow() As CamarerosRow
            Return CType(Me.NewRow,CamarerosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CamarerosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CamarerosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CamarerosRowChanged(Me, New CamarerosRowChangeEvent(CType(e.Row,CamarerosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CamarerosRowChanging(Me, New CamarerosRowChangeEvent(CType(e.Row,CamarerosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CamarerosRowDeleted(Me, New CamarerosRowChangeEvent(CType(e.Row,CamarerosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CamarerosRowDeleting(Me, New CamarerosRowChangeEvent(CType(e.Row,CamarerosRow), e.Action))
        End Sub

        Public Sub RemoveCamarerosRow(ByVal row As CamarerosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CamarerosRow
        Inherits Global.System.Data.DataRow

        Private tableCamareros As CamarerosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCamareros = CType(Me.Table,CamarerosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.NombreColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.PoblacionColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.NifColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Tel_FijoColumn) = value
            End Set
        End Property

        Public Property Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Tel_MovilColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.E_MailColumn) = value
            End Set
        End Property

        Public Property Tipo_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Tipo_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comision' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Tipo_ComisionColumn) = value
            End Set
        End Property

        Public Property Tipo_Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Tipo_EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Empleado' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Tipo_EmpleadoColumn) = value
            End Set
        End Property

        Public Property PassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.PassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.PassWordColumn) = value
            End Set
        End Property

        Public Property Activar_PassWord() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Activar_PassWordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_PassWord' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Activar_PassWordColumn) = value
            End Set
        End Property

        Public Property Con_Presencia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Con_PresenciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_Presencia' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Con_PresenciaColumn) = value
            End Set
        End Property

        Public Property Zurdo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.ZurdoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zurdo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.ZurdoColumn) = value
            End Set
        End Property

        Public Property Codigo_Pulsera() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Codigo_PulseraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pulsera' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Codigo_PulseraColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Nombre_Abrev1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Nombre_Abrev1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Abrev1' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Nombre_Abrev1Column) = value
            End Set
        End Property

        Public Property Nombre_Abrev2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Nombre_Abrev2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Abrev2' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Nombre_Abrev2Column) = value
            End Set
        End Property

        Public Property Opc_AnularLinea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_AnularLineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_AnularLinea' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_AnularLineaColumn) = value
            End Set
        End Property

        Public Property Opc_DtoLinea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_DtoLineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_DtoLinea' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_DtoLineaColumn) = value
            End Set
        End Property

        Public Property Opc_Cobros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CobrosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Cobros' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CobrosColumn) = value
            End Set
        End Property

        Public Property Opc_OtrasOpciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_OtrasOpcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_OtrasOpciones' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_OtrasOpcionesColumn) = value
            End Set
        End Property

        Public Property Opc_TicketsFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_TicketsFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_TicketsFactura' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_TicketsFacturaColumn) = value
            End Set
        End Property

        Public Property Opc_TraspasoMesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_TraspasoMesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_TraspasoMesas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_TraspasoMesasColumn) = value
            End Set
        End Property

        Public Property Opc_BorrarTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_BorrarTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_BorrarTicket' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_BorrarTicketColumn) = value
            End Set
        End Property

        Public Property Opc_Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Invitacion' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_InvitacionColumn) = value
            End Set
        End Property

        Public Property Opc_Dto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_DtoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Dto' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_DtoColumn) = value
            End Set
        End Property

        Public Property Opc_Propina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_PropinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Propina' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_PropinaColumn) = value
            End Set
        End Property

        Public Property Opc_Cajon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CajonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Cajon' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CajonColumn) = value
            End Set
        End Property

        Public Property Opc_TransferenciaPago() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_TransferenciaPagoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_TransferenciaPago' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_TransferenciaPagoColumn) = value
            End Set
        End Property

        Public Property Opc_RepetirTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_RepetirTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_RepetirTicket' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_RepetirTicketColumn) = value
            End Set
        End Property

        Public Property Opc_Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Caja' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CajaColumn) = value
            End Set
        End Property

        Public Property Opc_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Personal' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_PersonalColumn) = value
            End Set
        End Property

        Public Property Opc_AbonoTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_AbonoTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_AbonoTicket' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_AbonoTicketColumn) = value
            End Set
        End Property

        Public Property Opc_Utilidades() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_UtilidadesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Utilidades' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_UtilidadesColumn) = value
            End Set
        End Property

        Public Property Opc_Precio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_PrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Precio' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_PrecioColumn) = value
            End Set
        End Property

        Public Property Opc_Comprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Comprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ComprobanteColumn) = value
            End Set
        End Property

        Public Property Opc_DividirFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_DividirFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_DividirFactura' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_DividirFacturaColumn) = value
            End Set
        End Property

        Public Property Opc_Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Regalo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_RegaloColumn) = value
            End Set
        End Property

        Public Property Opc_SepararFacturas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_SepararFacturasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_SepararFacturas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_SepararFacturasColumn) = value
            End Set
        End Property

        Public Property Opc_Recargo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_RecargoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Recargo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_RecargoColumn) = value
            End Set
        End Property

        Public Property Opc_AbonoPorLinea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_AbonoPorLineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_AbonoPorLinea' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_AbonoPorLineaColumn) = value
            End Set
        End Property

        Public Property Opc_AnularLineaCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_AnularLineaCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_AnularLineaCocina' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_AnularLineaCocinaColumn) = value
            End Set
        End Property

        Public Property Opc_ModificarPrecio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ModificarPrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ModificarPrecio' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ModificarPrecioColumn) = value
            End Set
        End Property

        Public Property Supervisor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.SupervisorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supervisor' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.SupervisorColumn) = value
            End Set
        End Property

        Public Property Opc_Reservas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ReservasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Reservas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ReservasColumn) = value
            End Set
        End Property

        Public Property Opc_VerBorrarCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_VerBorrarCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_VerBorrarCaja' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_VerBorrarCajaColumn) = value
            End Set
        End Property

        Public Property Opc_Informes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_InformesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Informes' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_InformesColumn) = value
            End Set
        End Property

        Public Property Opc_ConsultaDocumentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ConsultaDocumentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ConsultaDocumentos' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ConsultaDocumentosColumn) = value
            End Set
        End Property

        Public Property Opc_ApuntesCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ApuntesCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ApuntesCaja' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ApuntesCajaColumn) = value
            End Set
        End Property

        Public Property Opc_Cierres() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CierresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Cierres' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CierresColumn) = value
            End Set
        End Property

        Public Property Opc_Arqueo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ArqueoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Arqueo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ArqueoColumn) = value
            End Set
        End Property

        Public Property Opc_ImpArqueoCiego() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ImpArqueoCiegoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ImpArqueoCiego' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ImpArqueoCiegoColumn) = value
            End Set
        End Property

        Public Property Opc_ImpArqueoGeneral() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ImpArqueoGeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ImpArqueoGeneral' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ImpArqueoGeneralColumn) = value
            End Set
        End Property

        Public Property Opc_ImpArqueoSimple() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ImpArqueoSimpleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ImpArqueoSimple' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ImpArqueoSimpleColumn) = value
            End Set
        End Property

        Public Property Opc_ImpArqueoUnaSolaVez() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ImpArqueoUnaSolaVezColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ImpArqueoUnaSolaVez' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ImpArqueoUnaSolaVezColumn) = value
            End Set
        End Property

        Public Property Opc_CerrarTurno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CerrarTurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_CerrarTurno' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CerrarTurnoColumn) = value
            End Set
        End Property

        Public Property Opc_CerrarDia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CerrarDiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_CerrarDia' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CerrarDiaColumn) = value
            End Set
        End Property

        Public Property Opc_ConfInformesAut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ConfInformesAutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ConfInformesAut' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ConfInformesAutColumn) = value
            End Set
        End Property

        Public Property Opc_LiquidacionCamareros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_LiquidacionCamarerosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_LiquidacionCamareros' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_LiquidacionCamarerosColumn) = value
            End Set
        End Property

        Public Property Opc_ConceptosCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ConceptosCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ConceptosCaja' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ConceptosCajaColumn) = value
            End Set
        End Property

        Public Property Opc_Deposito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_DepositoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Deposito' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_DepositoColumn) = value
            End Set
        End Property

        Public Property Opc_CajonEnCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CajonEnCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_CajonEnCaja' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CajonEnCajaColumn) = value
            End Set
        End Property

        Public Property Opc_AnularApunte() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_AnularApunteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_AnularApunte' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_AnularApunteColumn) = value
            End Set
        End Property

        Public Property Opc_NoBorrar_SiComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_NoBorrar_SiComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_NoBorrar_SiComprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_NoBorrar_SiComprobanteColumn) = value
            End Set
        End Property

        Public Property Opc_Fra_Rectificativas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_Fra_RectificativasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Fra_Rectificativas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_Fra_RectificativasColumn) = value
            End Set
        End Property

        Public Property Empleado_Vendedor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Empleado_VendedorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Vendedor' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Empleado_VendedorColumn) = value
            End Set
        End Property

        Public Property Supervisor_CP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Supervisor_CPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supervisor_CP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Supervisor_CPColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.ObservacionesColumn) = value
            End Set
        End Property

        Public Property Handy_Modif_Precio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Modif_PrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Modif_Precio' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Modif_PrecioColumn) = value
            End Set
        End Property

        Public Property Handy_Unidades_Negativas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Unidades_NegativasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Unidades_Negativas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Unidades_NegativasColumn) = value
            End Set
        End Property

        Public Property Handy_Anular_Linea_Envio_Cocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Anular_Linea_Envio_CocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Anular_Linea_Envio_Cocina' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Anular_Linea_Envio_CocinaColumn) = value
            End Set
        End Property

        Public Property Handy_Anular_Linea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Anular_LineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Anular_Linea' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Anular_LineaColumn) = value
            End Set
        End Property

        Public Property Handy_Traspaso_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Traspaso_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Traspaso_Mesas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Traspaso_MesasColumn) = value
            End Set
        End Property

        Public Property Handy_Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Invitacion' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_InvitacionColumn) = value
            End Set
        End Property

        Public Property Handy_Anular_Linea_Comprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Anular_Linea_ComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Anular_Linea_Comprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Anular_Linea_ComprobanteColumn) = value
            End Set
        End Property

        Public Property Handy_Emitir_Ticket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Emitir_TicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Emitir_Ticket' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Emitir_TicketColumn) = value
            End Set
        End Property

        Public Property Handy_Emitir_Comprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Emitir_ComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Emitir_Comprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Emitir_ComprobanteColumn) = value
            End Set
        End Property

        Public Property Opc_ConsultaSaldo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ConsultaSaldoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ConsultaSaldo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ConsultaSaldoColumn) = value
            End Set
        End Property

        Public Property Opc_CargaTarjeta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_CargaTarjetaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_CargaTarjeta' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_CargaTarjetaColumn) = value
            End Set
        End Property

        Public Property Opc_Encargos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_EncargosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Encargos' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_EncargosColumn) = value
            End Set
        End Property

        Public Property Activar_passWord_Presencia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Activar_passWord_PresenciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_passWord_Presencia' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Activar_passWord_PresenciaColumn) = value
            End Set
        End Property

        Public Property Acceso_Informes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Acceso_InformesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acceso_Informes' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Acceso_InformesColumn) = value
            End Set
        End Property

        Public Property Opc_UtilidadExterna() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_UtilidadExternaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_UtilidadExterna' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_UtilidadExternaColumn) = value
            End Set
        End Property

        Public Property Opc_EnvioSMS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_EnvioSMSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_EnvioSMS' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_EnvioSMSColumn) = value
            End Set
        End Property

        Public Property Opc_Cierres_Centralizados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_Cierres_CentralizadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Cierres_Centralizados' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_Cierres_CentralizadosColumn) = value
            End Set
        End Property

        Public Property Opc_BorradorConsumiciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_BorradorConsumicionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_BorradorConsumiciones' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_BorradorConsumicionesColumn) = value
            End Set
        End Property

        Public Property Opc_BorradorGuardarropa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_BorradorGuardarropaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_BorradorGuardarropa' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_BorradorGuardarropaColumn) = value
            End Set
        End Property

        Public Property Opc_InformesAutomaticos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_InformesAutomaticosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_InformesAutomaticos' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_InformesAutomaticosColumn) = value
            End Set
        End Property

        Public Property Opc_Planning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_PlanningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Planning' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_PlanningColumn) = value
            End Set
        End Property

        Public Property Opc_Rtf_FichasTecnicas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_Rtf_FichasTecnicasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Rtf_FichasTecnicas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_Rtf_FichasTecnicasColumn) = value
            End Set
        End Property

        Public Property Handy_P1_P5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_P1_P5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_P1_P5' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_P1_P5Column) = value
            End Set
        End Property

        Public Property Handy_SepararComanda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_SepararComandaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_SepararComanda' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_SepararComandaColumn) = value
            End Set
        End Property

        Public Property Opc_ModifArqueoUnaVez() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ModifArqueoUnaVezColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ModifArqueoUnaVez' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ModifArqueoUnaVezColumn) = value
            End Set
        End Property

        Public Property Opc_ChequeRegalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ChequeRegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ChequeRegalo' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ChequeRegaloColumn) = value
            End Set
        End Property

        Public Property Opc_ReservasTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ReservasTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ReservasTyC' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ReservasTyCColumn) = value
            End Set
        End Property

        Public Property Opc_Arreglos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ArreglosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Arreglos' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ArreglosColumn) = value
            End Set
        End Property

        Public Property Opc_UtilidadesCajonAut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_UtilidadesCajonAutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_UtilidadesCajonAut' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_UtilidadesCajonAutColumn) = value
            End Set
        End Property

        Public Property Opc_ResumenSaldos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ResumenSaldosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ResumenSaldos' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ResumenSaldosColumn) = value
            End Set
        End Property

        Public Property Opc_DesconexionHandys() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_DesconexionHandysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_DesconexionHandys' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_DesconexionHandysColumn) = value
            End Set
        End Property

        Public Property Opc_VariarUniEnviadasCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_VariarUniEnviadasCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_VariarUniEnviadasCocina' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_VariarUniEnviadasCocinaColumn) = value
            End Set
        End Property

        Public Property Handy_VariarUniEnviadasCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_VariarUniEnviadasCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_VariarUniEnviadasCocina' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_VariarUniEnviadasCocinaColumn) = value
            End Set
        End Property

        Public Property Opc_VariarUniComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_VariarUniComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_VariarUniComprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_VariarUniComprobanteColumn) = value
            End Set
        End Property

        Public Property Handy_VariarUniComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_VariarUniComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_VariarUniComprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_VariarUniComprobanteColumn) = value
            End Set
        End Property

        Public Property Opc_AnularLineaComandaAparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_AnularLineaComandaAparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_AnularLineaComandaAparcada' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_AnularLineaComandaAparcadaColumn) = value
            End Set
        End Property

        Public Property Handy_AnularLineaComandaAparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_AnularLineaComandaAparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_AnularLineaComandaAparcada' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_AnularLineaComandaAparcadaColumn) = value
            End Set
        End Property

        Public Property Opc_VariarPrecioComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_VariarPrecioComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_VariarPrecioComprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_VariarPrecioComprobanteColumn) = value
            End Set
        End Property

        Public Property Handy_VariarPrecioComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_VariarPrecioComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_VariarPrecioComprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_VariarPrecioComprobanteColumn) = value
            End Set
        End Property

        Public Property Impresora_Cajon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Impresora_CajonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Cajon' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Impresora_CajonColumn) = value
            End Set
        End Property

        Public Property Permiso_Para_Modificar_CP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Permiso_Para_Modificar_CPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permiso_Para_Modificar_CP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Permiso_Para_Modificar_CPColumn) = value
            End Set
        End Property

        Public Property Opc_Anular_SubLineaEnviadaCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_Anular_SubLineaEnviadaCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Anular_SubLineaEnviadaCocina' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_Anular_SubLineaEnviadaCocinaColumn) = value
            End Set
        End Property

        Public Property Handy_Anular_SubLineaEnviadaCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Anular_SubLineaEnviadaCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Anular_SubLineaEnviadaCocina' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Anular_SubLineaEnviadaCocinaColumn) = value
            End Set
        End Property

        Public Property Opc_Anular_SubLineaComandaAparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_Anular_SubLineaComandaAparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Anular_SubLineaComandaAparcada' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_Anular_SubLineaComandaAparcadaColumn) = value
            End Set
        End Property

        Public Property Handy_Anular_SubLineaComandaAparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Anular_SubLineaComandaAparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Anular_SubLineaComandaAparcada' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Anular_SubLineaComandaAparcadaColumn) = value
            End Set
        End Property

        Public Property Opc_Anular_SubLineaEmisionComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_Anular_SubLineaEmisionComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Anular_SubLineaEmisionComprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_Anular_SubLineaEmisionComprobanteColumn) = value
            End Set
        End Property

        Public Property Handy_Anular_SubLineaEmisionComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Handy_Anular_SubLineaEmisionComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handy_Anular_SubLineaEmisionComprobante' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Handy_Anular_SubLineaEmisionComprobanteColumn) = value
            End Set
        End Property

        Public Property SeguridadCajonAutomatico() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.SeguridadCajonAutomaticoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeguridadCajonAutomatico' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.SeguridadCajonAutomaticoColumn) = value
            End Set
        End Property

        Public Property SeguridadSMARTtill() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.SeguridadSMARTtillColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeguridadSMARTtill' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.SeguridadSMARTtillColumn) = value
            End Set
        End Property

        Public Property Opc_ReabrirTurnos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ReabrirTurnosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ReabrirTurnos' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ReabrirTurnosColumn) = value
            End Set
        End Property

        Public Property Opc_ModificarClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_ModificarClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_ModificarClientes' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_ModificarClientesColumn) = value
            End Set
        End Property

        Public Property Opc_EstadisticaVentas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Opc_EstadisticaVentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_EstadisticaVentas' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Opc_EstadisticaVentasColumn) = value
            End Set
        End Property

        Public Property TipoJornada_CP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.TipoJornada_CPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoJornada_CP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.TipoJornada_CPColumn) = value
            End Set
        End Property

        Public Property Horas_LunesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Horas_LunesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas_LunesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Horas_LunesCPColumn) = value
            End Set
        End Property

        Public Property HorasPactadas_LuneasCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.HorasPactadas_LuneasCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas_LuneasCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.HorasPactadas_LuneasCPColumn) = value
            End Set
        End Property

        Public Property Horas_MartesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Horas_MartesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas_MartesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Horas_MartesCPColumn) = value
            End Set
        End Property

        Public Property HorasPactadas_MartesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.HorasPactadas_MartesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas_MartesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.HorasPactadas_MartesCPColumn) = value
            End Set
        End Property

        Public Property Horas_MiercolesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Horas_MiercolesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas_MiercolesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Horas_MiercolesCPColumn) = value
            End Set
        End Property

        Public Property HorasPactadas_MiercolesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.HorasPactadas_MiercolesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas_MiercolesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.HorasPactadas_MiercolesCPColumn) = value
            End Set
        End Property

        Public Property Horas_JuevesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Horas_JuevesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas_JuevesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Horas_JuevesCPColumn) = value
            End Set
        End Property

        Public Property HorasPactadas_JuevesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.HorasPactadas_JuevesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas_JuevesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.HorasPactadas_JuevesCPColumn) = value
            End Set
        End Property

        Public Property Horas_ViernesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Horas_ViernesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas_ViernesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Horas_ViernesCPColumn) = value
            End Set
        End Property

        Public Property HorasPactadas_ViernesCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.HorasPactadas_ViernesCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas_ViernesCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.HorasPactadas_ViernesCPColumn) = value
            End Set
        End Property

        Public Property Horas_SabadoCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Horas_SabadoCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas_SabadoCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Horas_SabadoCPColumn) = value
            End Set
        End Property

        Public Property HorasPactadas_SabadoCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.HorasPactadas_SabadoCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas_SabadoCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.HorasPactadas_SabadoCPColumn) = value
            End Set
        End Property

        Public Property Horas_DomingoCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Horas_DomingoCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas_DomingoCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Horas_DomingoCPColumn) = value
            End Set
        End Property

        Public Property HorasPactadas_DomingoCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.HorasPactadas_DomingoCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas_DomingoCP' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.HorasPactadas_DomingoCPColumn) = value
            End Set
        End Property

        Public Property TotalHoras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.TotalHorasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalHoras' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.TotalHorasColumn) = value
            End Set
        End Property

        Public Property TotalHorasParciales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.TotalHorasParcialesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalHorasParciales' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.TotalHorasParcialesColumn) = value
            End Set
        End Property

        Public Property RestriccCambioFechaInf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.RestriccCambioFechaInfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RestriccCambioFechaInf' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.RestriccCambioFechaInfColumn) = value
            End Set
        End Property

        Public Property NuevosPermisos() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.NuevosPermisosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NuevosPermisos' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.NuevosPermisosColumn) = value
            End Set
        End Property

        Public Property PerfilInformes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.PerfilInformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfilInformes' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.PerfilInformesColumn) = value
            End Set
        End Property

        Public Property SoloInformesDelPerfil() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.SoloInformesDelPerfilColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoloInformesDelPerfil' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.SoloInformesDelPerfilColumn) = value
            End Set
        End Property

        Public Property SoloAccesoInformesBackOfficeWeb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.SoloAccesoInformesBackOfficeWebColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoloAccesoInformesBackOfficeWeb' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.SoloAccesoInformesBackOfficeWebColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Inicio_Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_IBAN' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Cuenta_CorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Corriente' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.BICColumn) = value
            End Set
        End Property

        Public Property Nombre_ListadosControlPresencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Nombre_ListadosControlPresenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_ListadosControlPresencia' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Nombre_ListadosControlPresenciaColumn) = value
            End Set
        End Property

        Public Property CodigoEmpleado_Timenet() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.CodigoEmpleado_TimenetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoEmpleado_Timenet' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.CodigoEmpleado_TimenetColumn) = value
            End Set
        End Property

        Public Property Nexus_StaffId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Nexus_StaffIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_StaffId' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Nexus_StaffIdColumn) = value
            End Set
        End Property

        Public Property Nexus_StaffName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Nexus_StaffNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_StaffName' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Nexus_StaffNameColumn) = value
            End Set
        End Property

        Public Property Nexus_StaffReviewsURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros.Nexus_StaffReviewsURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_StaffReviewsURL' in table 'Camareros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros.Nexus_StaffReviewsURLColumn) = value
            End Set
        End Property
    End Class

    Public Class CamarerosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CamarerosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CamarerosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CamarerosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Camareros_AccesoInformesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Camareros_AccesoInformesRow)

        Private columnCamarero As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Camareros_AccesoInformes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CamareroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Camareros_AccesoInformesRow
            Get
                Return CType(Me.Rows(index),Camareros_AccesoInformesRow)
            End Get
        End Property

        Public Event Camareros_AccesoInformesRowChanging As Camareros_AccesoInformesRowChangeEventHandler

        Public Event Camareros_AccesoInformesRowChanged As Camareros_AccesoInformesRowChangeEventHandler

        Public Event Camareros_AccesoInformesRowDeleting As Camareros_AccesoInformesRowChangeEventHandler

        Public Event Camareros_AccesoInformesRowDeleted As Camareros_AccesoInformesRowChangeEventHandler

        Public Overloads Sub AddCamareros_AccesoInformesRow(ByVal row As Camareros_AccesoInformesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Camareros_AccesoInformesDataTable = CType(MyBase.Clone,Camareros_AccesoInformesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Camareros_AccesoInformesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCamarero = MyBase.Columns("Camarero")
        End Sub

        Private Sub InitClass()
            Me.columnCamarero = New Global.System.Data.DataColumn("Camarero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero)
        End Sub

        Public Function NewCamareros_AccesoInformesRow() As Camareros_AccesoInformesRow
            Return CType(Me.NewRow,Camareros_AccesoInformesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Camareros_AccesoInformesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Camareros_AccesoInformesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Camareros_AccesoInformesRowChanged(Me, New Camareros_AccesoInformesRowChangeEvent(CType(e.Row,Camareros_AccesoInformesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Camareros_AccesoInformesRowChanging(Me, New Camareros_AccesoInformesRowChangeEvent(CType(e.Row,Camareros_AccesoInformesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Camareros_AccesoInformesRowDeleted(Me, New Camareros_AccesoInformesRowChangeEvent(CType(e.Row,Camareros_AccesoInformesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Camareros_AccesoInformesRowDeleting(Me, New Camareros_AccesoInformesRowChangeEvent(CType(e.Row,Camareros_AccesoInformesRow), e.Action))
        End Sub

        Public Sub RemoveCamareros_AccesoInformesRow(ByVal row As Camareros_AccesoInformesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Camareros_AccesoInformesRow
        Inherits Global.System.Data.DataRow

        Private tableCamareros_AccesoInformes As Camareros_AccesoInformesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCamareros_AccesoInformes = CType(Me.Table,Camareros_AccesoInformesDataTable)
        End Sub

        Public Property Camarero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros_AccesoInformes.CamareroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero' in table 'Camareros_AccesoInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros_AccesoInformes.CamareroColumn) = value
            End Set
        End Property
    End Class

    Public Class Camareros_AccesoInformesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Camareros_AccesoInformesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Camareros_AccesoInformesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Camareros_AccesoInformesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Camareros_ExtrasControlPresenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Camareros_ExtrasControlPresenciaRow)

        Private columnCamarero As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnHoras As Global.System.Data.DataColumn

        Private columnCampoNumerico As Global.System.Data.DataColumn

        Private columnCampoString As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Camareros_ExtrasControlPresencia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CamareroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras
            End Get
        End Property

        Public ReadOnly Property CampoNumericoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoNumerico
            End Get
        End Property

        Public ReadOnly Property CampoStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoString
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Camareros_ExtrasControlPresenciaRow
            Get
                Return CType(Me.Rows(index),Camareros_ExtrasControlPresenciaRow)
            End Get
        End Property

        Public Event Camareros_ExtrasControlPresenciaRowChanging As Camareros_ExtrasControlPresenciaRowChangeEventHandler

        Public Event Camareros_ExtrasControlPresenciaRowChanged As Camareros_ExtrasControlPresenciaRowChangeEventHandler

        Public Event Camareros_ExtrasControlPresenciaRowDeleting As Camareros_ExtrasControlPresenciaRowChangeEventHandler

        Public Event Camareros_ExtrasControlPresenciaRowDeleted As Camareros_ExtrasControlPresenciaRowChangeEventHandler

        Public Overloads Sub AddCamareros_ExtrasControlPresenciaRow(ByVal row As Camareros_ExtrasControlPresenciaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCamareros_ExtrasControlPresenciaRow(ByVal Camarero As Decimal, ByVal Linea As Decimal, ByVal Fecha As Date, ByVal Horas As Decimal, ByVal CampoNumerico As Decimal, ByVal CampoString As String) As Camareros_ExtrasControlPresenciaRow
            Dim rowCamareros_ExtrasControlPresenciaRow As Camareros_ExtrasControlPresenciaRow = CType(Me.NewRow,Camareros_ExtrasControlPresenciaRow)
            Dim columnValuesArray() As Object = New Object() {Camarero, Linea, Fecha, Horas, CampoNumerico, CampoString}
            rowCamareros_ExtrasControlPresenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCamareros_ExtrasControlPresenciaRow)
            Return rowCamareros_ExtrasControlPresenciaRow
        End Function

        Public Function FindByCamareroLinea(ByVal Camarero As Decimal, ByVal Linea As Decimal) As Camareros_ExtrasControlPresenciaRow
            Return CType(Me.Rows.Find(New Object() {Camarero, Linea}),Camareros_ExtrasControlPresenciaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Camareros_ExtrasControlPresenciaDataTable = CType(MyBase.Clone,Camareros_ExtrasControlPresenciaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Camareros_ExtrasControlPresenciaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCamarero = MyBase.Columns("Camarero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnHoras = MyBase.Columns("Horas")
            Me.columnCampoNumerico = MyBase.Columns("CampoNumerico")
            Me.columnCampoString = MyBase.Columns("CampoString")
        End Sub

        Private Sub InitClass()
            Me.columnCamarero = New Global.System.Data.DataColumn("Camarero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnHoras = New Global.System.Data.DataColumn("Horas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras)
            Me.columnCampoNumerico = New Global.System.Data.DataColumn("CampoNumerico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoNumerico)
            Me.columnCampoString = New Global.System.Data.DataColumn("CampoString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoString)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCamarero, Me.columnLinea}, true))
            Me.columnCamarero.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewCamareros_ExtrasControlPresenciaRow() As Camareros_ExtrasControlPresenciaRow
            Return CType(Me.NewRow,Camareros_ExtrasControlPresenciaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Camareros_ExtrasControlPresenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Camareros_ExtrasControlPresenciaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Camareros_ExtrasControlPresenciaRowChanged(Me, New Camareros_ExtrasControlPresenciaRowChangeEvent(CType(e.Row,Camareros_ExtrasControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Camareros_ExtrasControlPresenciaRowChanging(Me, New Camareros_ExtrasControlPresenciaRowChangeEvent(CType(e.Row,Camareros_ExtrasControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Camareros_ExtrasControlPresenciaRowDeleted(Me, New Camareros_ExtrasControlPresenciaRowChangeEvent(CType(e.Row,Camareros_ExtrasControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Camareros_ExtrasControlPresenciaRowDeleting(Me, New Camareros_ExtrasControlPresenciaRowChangeEvent(CType(e.Row,Camareros_ExtrasControlPresenciaRow), e.Action))
        End Sub

        Public Sub RemoveCamareros_ExtrasControlPresenciaRow(ByVal row As Camareros_ExtrasControlPresenciaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Camareros_ExtrasControlPresenciaRow
        Inherits Global.System.Data.DataRow

        Private tableCamareros_ExtrasControlPresencia As Camareros_ExtrasControlPresenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCamareros_ExtrasControlPresencia = CType(Me.Table,Camareros_ExtrasControlPresenciaDataTable)
        End Sub

        Public Property Camarero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros_ExtrasControlPresencia.CamareroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero' in table 'Camareros_ExtrasControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros_ExtrasControlPresencia.CamareroColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros_ExtrasControlPresencia.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Camareros_ExtrasControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros_ExtrasControlPresencia.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCamareros_ExtrasControlPresencia.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Camareros_ExtrasControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros_ExtrasControlPresencia.FechaColumn) = value
            End Set
        End Property

        Public Property Horas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCamareros_ExtrasControlPresencia.HorasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas' in table 'Camareros_ExtrasControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros_ExtrasControlPresencia.HorasColumn) = value
            End Set
        End Property

        Public Property CampoString() As String
            Get
                Try 
                    Return CType(Me(Me.tableCamareros_ExtrasControlPresencia.CampoStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoString' in table 'Camareros_ExtrasControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCamareros_ExtrasControlPresencia.CampoStringColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableCamareros_ExtrasControlPresencia.FechaColumn)
        End Function
    End Class

    Public Class Camareros_ExtrasControlPresenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Camareros_ExtrasControlPresenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Camareros_ExtrasControlPresenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Camareros_ExtrasControlPresenciaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class StaffReviewsDataTable
        Inherits Global.System.Data.TypedTableBase(Of StaffReviewsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "StaffReviews"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As StaffReviewsRow
            Get
                Return CType(Me.Rows(index),StaffReviewsRow)
            End Get
        End Property

        Public Event StaffReviewsRowChanging As StaffReviewsRowChangeEventHandler

        Public Event StaffReviewsRowChanged As StaffReviewsRowChangeEventHandler

        Public Event StaffReviewsRowDeleting As StaffReviewsRowChangeEventHandler

        Public Event StaffReviewsRowDeleted As StaffReviewsRowChangeEventHandler

        Public Overloads Sub AddStaffReviewsRow(ByVal row As StaffReviewsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StaffReviewsDataTable = CType(MyBase.Clone,StaffReviewsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StaffReviewsDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewStaffReviewsRow() As StaffReviewsRow
            Return CType(Me.NewRow,StaffReviewsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StaffReviewsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StaffReviewsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StaffReviewsRowChanged(Me, New StaffReviewsRowChangeEvent(CType(e.Row,StaffReviewsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StaffReviewsRowChanging(Me, New StaffReviewsRowChangeEvent(CType(e.Row,StaffReviewsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StaffReviewsRowDeleted(Me, New StaffReviewsRowChangeEvent(CType(e.Row,StaffReviewsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StaffReviewsRowDeleting(Me, New StaffReviewsRowChangeEvent(CType(e.Row,StaffReviewsRow), e.Action))
        End Sub

        Public Sub RemoveStaffReviewsRow(ByVal row As StaffReviewsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class StaffReviewsRow
        Inherits Global.System.Data.DataRow

        Private tableStaffReviews As StaffReviewsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStaffReviews = CType(Me.Table,StaffReviewsDataTable)
        End Sub
    End Class

    Public Class StaffReviewsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StaffReviewsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As StaffReviewsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As StaffReviewsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace DsCamarerosTableAdapters

    Partial Public Class CamarerosTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Nif, Tel_Fijo, Tel_Movil, E_Mail, Tipo_Comision, Tipo_Empleado, PassWord, Activar_PassWord, Con_Presencia, Zurdo, Codigo_Pulsera, Ruta_Grafico, Nombre_Abrev1, Nombre_Abrev2, Opc_AnularLinea, Opc_DtoLinea, Opc_Cobros, Opc_OtrasOpciones, Opc_TicketsFactura, Opc_TraspasoMesas, Opc_BorrarTicket, Opc_Invitacion, Opc_Dto, Opc_Propina, Opc_Cajon, Opc_TransferenciaPago, Opc_RepetirTicket, Opc_Caja, Opc_Personal, Opc_AbonoTicket, Opc_Utilidades, Opc_Precio, Opc_Comprobante, Opc_DividirFactura, Opc_Regalo, Opc_SepararFacturas, Opc_Recargo, Opc_AbonoPorLinea, Opc_AnularLineaCocina, Opc_ModificarPrecio, Supervisor, Opc_Reservas, Opc_VerBorrarCaja, Opc_Informes, Opc_ConsultaDocumentos, Opc_ApuntesCaja, Opc_Cierres, Opc_Arqueo, Opc_ImpArqueoCiego, Opc_ImpArqueoGeneral, Opc_ImpArqueoSimple, Opc_ImpArqueoUnaSolaVez, Opc_CerrarTurno, Opc_CerrarDia, Opc_ConfInformesAut, Opc_LiquidacionCamareros, Opc_ConceptosCaja, Opc_Deposito, Opc_CajonEnCaja, Opc_AnularApunte, Opc_NoBorrar_SiComprobante, Opc_Fra_Rectificativas, Empleado_Vendedor, Supervisor_CP, Observaciones, Handy_Modif_Precio, Handy_Unidades_Negativas, Handy_Anular_Linea_Envio_Cocina, Handy_Anular_Linea, Handy_Traspaso_Mesas, Handy_Invitacion, Handy_Anular_Linea_Comprobante, Handy_Emitir_Ticket, Handy_Emitir_Comprobante, Opc_ConsultaSaldo, Opc_CargaTarjeta, Opc_Encargos, Activar_passWord_Presencia, Acceso_Informes, Opc_UtilidadExterna, Opc_EnvioSMS, Opc_Cierres_Centralizados, Opc_BorradorConsumiciones, Opc_BorradorGuardarropa, Opc_InformesAutomaticos, Opc_Planning, Opc_Rtf_FichasTecnicas, Handy_P1_P5, Handy_SepararComanda, Opc_ModifArqueoUnaVez, Opc_ChequeRegalo, Opc_ReservasTyC, Opc_Arreglos, Opc_UtilidadesCajonAut, Opc_ResumenSaldos, Opc_DesconexionHandys, Opc_VariarUniEnviadasCocina, Handy_VariarUniEnviadasCocina, Opc_VariarUniComprobante, Handy_VariarUniComprobante, Opc_AnularLineaComandaAparcada, Handy_AnularLineaComandaAparcada, Opc_VariarPrecioComprobante, Handy_VariarPrecioComprobante, Impresora_Cajon, Permiso_Para_Modificar_CP, Opc_Anular_SubLineaEnviadaCocina, Handy_Anular_SubLineaEnviadaCocina, Opc_Anular_SubLineaComandaAparcada, Handy_Anular_SubLineaComandaAparcada, Opc_Anular_SubLineaEmisionComprobante, Handy_Anular_SubLineaEmisionComprobante, SeguridadCajonAutomatico, SeguridadSMARTtill, Opc_ReabrirTurnos, Opc_ModificarClientes, Opc_EstadisticaVentas, TipoJornada_CP, Horas_LunesCP, HorasPactadas_LuneasCP, Horas_MartesCP, HorasPactadas_MartesCP, Horas_MiercolesCP, HorasPactadas_MiercolesCP, Horas_JuevesCP, HorasPactadas_JuevesCP, Horas_ViernesCP, HorasPactadas_ViernesCP, Horas_SabadoCP, HorasPactadas_SabadoCP, Horas_DomingoCP, HorasPactadas_DomingoCP, TotalHoras, TotalHorasParciales, RestriccCambioFechaInf, NuevosPermisos, PerfilInformes, SoloInformesDelPerfil, SoloAccesoInformesBackOfficeWeb, Inicio_Cta_IBAN, Cuenta_Corriente, BIC, Nombre_ListadosControlPresencia, CodigoEmpleado_Timenet, Nexus_StaffId, Nexus_StaffName, Nexus_StaffReviewsURL FROM dbo.Camareros"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Camareros"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("Codigo_Postal", "Codigo_Postal")
            tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
            tableMapping.ColumnMappings.Add("Nif", "Nif")
            tableMapping.ColumnMappings.Add("Tel_Fijo", "Tel_Fijo")
            tableMapping.ColumnMappings.Add("Tel_Movil", "Tel_Movil")
            tableMapping.ColumnMappings.Add("E_Mail", "E_Mail")
            tableMapping.ColumnMappings.Add("Tipo_Comision", "Tipo_Comision")
            tableMapping.ColumnMappings.Add("Tipo_Empleado", "Tipo_Empleado")
            tableMapping.ColumnMappings.Add("PassWord", "PassWord")
            tableMapping.ColumnMappings.Add("Activar_PassWord", "Activar_PassWord")
            tableMapping.ColumnMappings.Add("Con_Presencia", "Con_Presencia")
            tableMapping.ColumnMappings.Add("Zurdo", "Zurdo")
            tableMapping.ColumnMappings.Add("Codigo_Pulsera", "Codigo_Pulsera")
            tableMapping.ColumnMappings.Add("Ruta_Grafico", "Ruta_Grafico")
            tableMapping.ColumnMappings.Add("Nombre_Abrev1", "Nombre_Abrev1")
            tableMapping.ColumnMappings.Add("Nombre_Abrev2", "Nombre_Abrev2")
            tableMapping.ColumnMappings.Add("Opc_AnularLinea", "Opc_AnularLinea")
            tableMapping.ColumnMappings.Add("Opc_DtoLinea", "Opc_DtoLinea")
            tableMapping.ColumnMappings.Add("Opc_Cobros", "Opc_Cobros")
            tableMapping.ColumnMappings.Add("Opc_OtrasOpciones", "Opc_OtrasOpciones")
            tableMapping.ColumnMappings.Add("Opc_TicketsFactura", "Opc_TicketsFactura")
            tableMapping.ColumnMappings.Add("Opc_TraspasoMesas", "Opc_TraspasoMesas")
            tableMapping.ColumnMappings.Add("Opc_BorrarTicket", "Opc_BorrarTicket")
            tableMapping.ColumnMappings.Add("Opc_Invitacion", "Opc_Invitacion")
            tableMapping.ColumnMappings.Add("Opc_Dto", "Opc_Dto")
            tableMapping.ColumnMappings.Add("Opc_Propina", "Opc_Propina")
            tableMapping.ColumnMappings.Add("Opc_Cajon", "Opc_Cajon")
            tableMapping.ColumnMappings.Add("Opc_TransferenciaPago", "Opc_TransferenciaPago")
            tableMapping.ColumnMappings.Add("Opc_RepetirTicket", "Opc_RepetirTicket")
            tableMapping.ColumnMappings.Add("Opc_Caja", "Opc_Caja")
            tableMapping.ColumnMappings.Add("Opc_Personal", "Opc_Personal")
            tableMapping.ColumnMappings.Add("Opc_AbonoTicket", "Opc_AbonoTicket")
            tableMapping.ColumnMappings.Add("Opc_Utilidades", "Opc_Utilidades")
            tableMapping.ColumnMappings.Add("Opc_Precio", "Opc_Precio")
            tableMapping.ColumnMappings.Add("Opc_Comprobante", "Opc_Comprobante")
            tableMapping.ColumnMappings.Add("Opc_DividirFactura", "Opc_DividirFactura")
            tableMapping.ColumnMappings.Add("Opc_Regalo", "Opc_Regalo")
            tableMapping.ColumnMappings.Add("Opc_SepararFacturas", "Opc_SepararFacturas")
            tableMapping.ColumnMappings.Add("Opc_Recargo", "Opc_Recargo")
            tableMapping.ColumnMappings.Add("Opc_AbonoPorLinea", "Opc_AbonoPorLinea")
            tableMapping.ColumnMappings.Add("Opc_AnularLineaCocina", "Opc_AnularLineaCocina")
            tableMapping.ColumnMappings.Add("Opc_ModificarPrecio", "Opc_ModificarPrecio")
            tableMapping.ColumnMappings.Add("Supervisor", "Supervisor")
            tableMapping.ColumnMappings.Add("Opc_Reservas", "Opc_Reservas")
            tableMapping.ColumnMappings.Add("Opc_VerBorrarCaja", "Opc_VerBorrarCaja")
            tableMapping.ColumnMappings.Add("Opc_Informes", "Opc_Informes")
            tableMapping.ColumnMappings.Add("Opc_ConsultaDocumentos", "Opc_ConsultaDocumentos")
            tableMapping.ColumnMappings.Add("Opc_ApuntesCaja", "Opc_ApuntesCaja")
            tableMapping.ColumnMappings.Add("Opc_Cierres", "Opc_Cierres")
            tableMapping.ColumnMappings.Add("Opc_Arqueo", "Opc_Arqueo")
            tableMapping.ColumnMappings.Add("Opc_ImpArqueoCiego", "Opc_ImpArqueoCiego")
            tableMapping.ColumnMappings.Add("Opc_ImpArqueoGeneral", "Opc_ImpArqueoGeneral")
            tableMapping.ColumnMappings.Add("Opc_ImpArqueoSimple", "Opc_ImpArqueoSimple")
            tableMapping.ColumnMappings.Add("Opc_ImpArqueoUnaSolaVez", "Opc_ImpArqueoUnaSolaVez")
            tableMapping.ColumnMappings.Add("Opc_CerrarTurno", "Opc_CerrarTurno")
            tableMapping.ColumnMappings.Add("Opc_CerrarDia", "Opc_CerrarDia")
            tableMapping.ColumnMappings.Add("Opc_ConfInformesAut", "Opc_ConfInformesAut")
            tableMapping.ColumnMappings.Add("Opc_LiquidacionCamareros", "Opc_LiquidacionCamareros")
            tableMapping.ColumnMappings.Add("Opc_ConceptosCaja", "Opc_ConceptosCaja")
            tableMapping.ColumnMappings.Add("Opc_Deposito", "Opc_Deposito")
            tableMapping.ColumnMappings.Add("Opc_CajonEnCaja", "Opc_CajonEnCaja")
            tableMapping.ColumnMappings.Add("Opc_AnularApunte", "Opc_AnularApunte")
            tableMapping.ColumnMappings.Add("Opc_NoBorrar_SiComprobante", "Opc_NoBorrar_SiComprobante")
            tableMapping.ColumnMappings.Add("Opc_Fra_Rectificativas", "Opc_Fra_Rectificativas")
            tableMapping.ColumnMappings.Add("Empleado_Vendedor", "Empleado_Vendedor")
            tableMapping.ColumnMappings.Add("Supervisor_CP", "Supervisor_CP")
            tableMapping.ColumnMappings.Add("Observaciones", "Observaciones")
            tableMapping.ColumnMappings.Add("Handy_Modif_Precio", "Handy_Modif_Precio")
            tableMapping.ColumnMappings.Add("Handy_Unidades_Negativas", "Handy_Unidades_Negativas")
            tableMapping.ColumnMappings.Add("Handy_Anular_Linea_Envio_Cocina", "Handy_Anular_Linea_Envio_Cocina")
            tableMapping.ColumnMappings.Add("Handy_Anular_Linea", "Handy_Anular_Linea")
            tableMapping.ColumnMappings.Add("Handy_Traspaso_Mesas", "Handy_Traspaso_Mesas")
            tableMapping.ColumnMappings.Add("Handy_Invitacion", "Handy_Invitacion")
            tableMapping.ColumnMappings.Add("Handy_Anular_Linea_Comprobante", "Handy_Anular_Linea_Comprobante")
            tableMapping.ColumnMappings.Add("Handy_Emitir_Ticket", "Handy_Emitir_Ticket")
            tableMapping.ColumnMappings.Add("Handy_Emitir_Comprobante", "Handy_Emitir_Comprobante")
            tableMapping.ColumnMappings.Add("Opc_ConsultaSaldo", "Opc_ConsultaSaldo")
            tableMapping.ColumnMappings.Add("Opc_CargaTarjeta", "Opc_CargaTarjeta")
            tableMapping.ColumnMappings.Add("Opc_Encargos", "Opc_Encargos")
            tableMapping.ColumnMappings.Add("Activar_passWord_Presencia", "Activar_passWord_Presencia")
            tableMapping.ColumnMappings.Add("Acceso_Informes", "Acceso_Informes")
            tableMapping.ColumnMappings.Add("Opc_UtilidadExterna", "Opc_UtilidadExterna")
            tableMapping.ColumnMappings.Add("Opc_EnvioSMS", "Opc_EnvioSMS")
            tableMapping.ColumnMappings.Add("Opc_Cierres_Centralizados", "Opc_Cierres_Centralizados")
            tableMapping.ColumnMappings.Add("Opc_BorradorConsumiciones", "Opc_BorradorConsumiciones")
            tableMapping.ColumnMappings.Add("Opc_BorradorGuardarropa", "Opc_BorradorGuardarropa")
            tableMapping.ColumnMappings.Add("Opc_InformesAutomaticos", "Opc_InformesAutomaticos")
            tableMapping.ColumnMappings.Add("Opc_Planning", "Opc_Planning")
            tableMapping.ColumnMappings.Add("Opc_Rtf_FichasTecnicas", "Opc_Rtf_FichasTecnicas")
            tableMapping.ColumnMappings.Add("Handy_P1_P5", "Handy_P1_P5")
            tableMapping.ColumnMappings.Add("Handy_SepararComanda", "Handy_SepararComanda")
            tableMapping.ColumnMappings.Add("Opc_ModifArqueoUnaVez", "Opc_ModifArqueoUnaVez")
            tableMapping.ColumnMappings.Add("Opc_ChequeRegalo", "Opc_ChequeRegalo")
            tableMapping.ColumnMappings.Add("Opc_ReservasTyC", "Opc_ReservasTyC")
            tableMapping.ColumnMappings.Add("Opc_Arreglos", "Opc_Arreglos")
            tableMapping.ColumnMappings.Add("Opc_UtilidadesCajonAut", "Opc_UtilidadesCajonAut")
            tableMapping.ColumnMappings.Add("Opc_ResumenSaldos", "Opc_ResumenSaldos")
            tableMapping.ColumnMappings.Add("Opc_DesconexionHandys", "Opc_DesconexionHandys")
            tableMapping.ColumnMappings.Add("Opc_VariarUniEnviadasCocina", "Opc_VariarUniEnviadasCocina")
            tableMapping.ColumnMappings.Add("Handy_VariarUniEnviadasCocina", "Handy_VariarUniEnviadasCocina")
            tableMapping.ColumnMappings.Add("Opc_VariarUniComprobante", "Opc_VariarUniComprobante")
            tableMapping.ColumnMappings.Add("Handy_VariarUniComprobante", "Handy_VariarUniComprobante")
            tableMapping.ColumnMappings.Add("Opc_AnularLineaComandaAparcada", "Opc_AnularLineaComandaAparcada")
            tableMapping.ColumnMappings.Add("Handy_AnularLineaComandaAparcada", "Handy_AnularLineaComandaAparcada")
            tableMapping.ColumnMappings.Add("Opc_VariarPrecioComprobante", "Opc_VariarPrecioComprobante")
            tableMapping.ColumnMappings.Add("Handy_VariarPrecioComprobante", "Handy_VariarPrecioComprobante")
            tableMapping.ColumnMappings.Add("Impresora_Cajon", "Impresora_Cajon")
            tableMapping.ColumnMappings.Add("Permiso_Para_Modificar_CP", "Permiso_Para_Modificar_CP")
            tableMapping.ColumnMappings.Add("Opc_Anular_SubLineaEnviadaCocina", "Opc_Anular_SubLineaEnviadaCocina")
            tableMapping.ColumnMappings.Add("Handy_Anular_SubLineaEnviadaCocina", "Handy_Anular_SubLineaEnviadaCocina")
            tableMapping.ColumnMappings.Add("Opc_Anular_SubLineaComandaAparcada", "Opc_Anular_SubLineaComandaAparcada")
            tableMapping.ColumnMappings.Add("Handy_Anular_SubLineaComandaAparcada", "Handy_Anular_SubLineaComandaAparcada")
            tableMapping.ColumnMappings.Add("Opc_Anular_SubLineaEmisionComprobante", "Opc_Anular_SubLineaEmisionComprobante")
            tableMapping.ColumnMappings.Add("Handy_Anular_SubLineaEmisionComprobante", "Handy_Anular_SubLineaEmisionComprobante")
            tableMapping.ColumnMappings.Add("SeguridadCajonAutomatico", "SeguridadCajonAutomatico")
            tableMapping.ColumnMappings.Add("SeguridadSMARTtill", "SeguridadSMARTtill")
            tableMapping.ColumnMappings.Add("Opc_ReabrirTurnos", "Opc_ReabrirTurnos")
            tableMapping.ColumnMappings.Add("Opc_ModificarClientes", "Opc_ModificarClientes")
            tableMapping.ColumnMappings.Add("Opc_EstadisticaVentas", "Opc_EstadisticaVentas")
            tableMapping.ColumnMappings.Add("TipoJornada_CP", "TipoJornada_CP")
            tableMapping.ColumnMappings.Add("Horas_LunesCP", "Horas_LunesCP")
            tableMapping.ColumnMappings.Add("HorasPactadas_LuneasCP", "HorasPactadas_LuneasCP")
            tableMapping.ColumnMappings.Add("Horas_MartesCP", "Horas_MartesCP")
            tableMapping.ColumnMappings.Add("HorasPactadas_MartesCP", "HorasPactadas_MartesCP")
            tableMapping.ColumnMappings.Add("Horas_MiercolesCP", "Horas_MiercolesCP")
            tableMapping.ColumnMappings.Add("HorasPactadas_MiercolesCP", "HorasPactadas_MiercolesCP")
            tableMapping.ColumnMappings.Add("Horas_JuevesCP", "Horas_JuevesCP")
            tableMapping.ColumnMappings.Add("HorasPactadas_JuevesCP", "HorasPactadas_JuevesCP")
            tableMapping.ColumnMappings.Add("Horas_ViernesCP", "Horas_ViernesCP")
            tableMapping.ColumnMappings.Add("HorasPactadas_ViernesCP", "HorasPactadas_ViernesCP")
            tableMapping.ColumnMappings.Add("Horas_SabadoCP", "Horas_SabadoCP")
            tableMapping.ColumnMappings.Add("HorasPactadas_SabadoCP", "HorasPactadas_SabadoCP")
            tableMapping.ColumnMappings.Add("Horas_DomingoCP", "Horas_DomingoCP")
            tableMapping.ColumnMappings.Add("HorasPactadas_DomingoCP", "HorasPactadas_DomingoCP")
            tableMapping.ColumnMappings.Add("TotalHoras", "TotalHoras")
            tableMapping.ColumnMappings.Add("TotalHorasParciales", "TotalHorasParciales")
            tableMapping.ColumnMappings.Add("RestriccCambioFechaInf", "RestriccCambioFechaInf")
            tableMapping.ColumnMappings.Add("NuevosPermisos", "NuevosPermisos")
            tableMapping.ColumnMappings.Add("PerfilInformes", "PerfilInformes")
            tableMapping.ColumnMappings.Add("SoloInformesDelPerfil", "SoloInformesDelPerfil")
            tableMapping.ColumnMappings.Add("SoloAccesoInformesBackOfficeWeb", "SoloAccesoInformesBackOfficeWeb")
            tableMapping.ColumnMappings.Add("Inicio_Cta_IBAN", "Inicio_Cta_IBAN")
            tableMapping.ColumnMappings.Add("Cuenta_Corriente", "Cuenta_Corriente")
            tableMapping.ColumnMappings.Add("BIC", "BIC")
            tableMapping.ColumnMappings.Add("Nombre_ListadosControlPresencia", "Nombre_ListadosControlPresencia")
            tableMapping.ColumnMappings.Add("CodigoEmpleado_Timenet", "CodigoEmpleado_Timenet")
            tableMapping.ColumnMappings.Add("Nexus_StaffId", "Nexus_StaffId")
            tableMapping.ColumnMappings.Add("Nexus_StaffName", "Nexus_StaffName")
            tableMapping.ColumnMappings.Add("Nexus_StaffReviewsURL", "Nexus_StaffReviewsURL")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Camareros] WHERE (([Codigo] = @Original_Codigo) AND ([Nombre] = @Original_Nombre) AND ([Direccion] = @Original_Direccion) AND ([Codigo_Postal] = @Original_Codigo_Postal) AND ([Poblacion] = @Original_Poblacion) AND ([Nif] = @Original_Nif) AND ([Tel_Fijo] = @Original_Tel_Fijo) AND ([Tel_Movil] = @Original_Tel_Movil) AND ([E_Mail] = @Original_E_Mail) AND ([Tipo_Comision] = @Original_Tipo_Comision) AND ([Tipo_Empleado] = @Original_Tipo_Empleado) AND ([PassWord] = @Original_PassWord) AND ([Activar_PassWord] = @Original_Activar_PassWord) AND ([Con_Presencia] = @Original_Con_Presencia) AND ([Zurdo] = @Original_Zurdo) AND ([Codigo_Pulsera] = @Original_Codigo_Pulsera) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Nombre_Abrev1] = @Original_Nombre_Abrev1) AND ([Nombre_Abrev2] = @Original_Nombre_Abrev2) AND ([Opc_AnularLinea] = @Original_Opc_AnularLinea) AND ([Opc_DtoLinea] = @Original_Opc_DtoLinea) AND ([Opc_Cobros] = @Original_Opc_Cobros) AND ([Opc_OtrasOpciones] = @Original_Opc_OtrasOpciones) AND ([Opc_TicketsFactura] = @Original_Opc_TicketsFactura) AND ([Opc_TraspasoMesas] = @Original_Opc_TraspasoMesas) AND ([Opc_BorrarTicket] = @Original_Opc_BorrarTicket) AND ([Opc_Invitacion] = @Original_Opc_Invitacion) AND ([Opc_Dto] = @Original_Opc_Dto) AND ([Opc_Propina] = @Original_Opc_Propina) AND ([Opc_Cajon] = @Original_Opc_Cajon) AND ([Opc_TransferenciaPago] = @Original_Opc_TransferenciaPago) AND ([Opc_RepetirTicket] = @Original_Opc_RepetirTicket) AND ([Opc_Caja] = @Original_Opc_Caja) AND ([Opc_Personal] = @Original_Opc_Personal) AND ([Opc_AbonoTicket] = @Original_Opc_AbonoTicket) AND ([Opc_Utilidades] = @Original_Opc_Utilidades) AND ([Opc_Precio] = @Original_Opc_Precio) AND ([Opc_Comprobante] = @Original_Opc_Comprobante) AND ([Opc_DividirFactura] = @Original_Opc_DividirFactura) AND ([Opc_Regalo] = @Original_Opc_Regalo) AND ([Opc_SepararFacturas] = @Original_Opc_SepararFacturas) AND ([Opc_Recargo] = @Original_Opc_Recargo) AND ([Opc_AbonoPorLinea] = @Original_Opc_AbonoPorLinea) AND ([Opc_AnularLineaCocina] = @Original_Opc_AnularLineaCocina) AND ([Opc_ModificarPrecio] = @Original_Opc_ModificarPrecio) AND ([Supervisor] = @Original_Supervisor) AND ([Opc_Reservas] = @Original_Opc_Reservas) AND ([Opc_VerBorrarCaja] = @Original_Opc_VerBorrarCaja) AND ([Opc_Informes] = @Original_Opc_Informes) AND ([Opc_ConsultaDocumentos] = @Original_Opc_ConsultaDocumentos) AND ([Opc_ApuntesCaja] = @Original_Opc_ApuntesCaja) AND ([Opc_Cierres] = @Original_Opc_Cierres) AND ([Opc_Arqueo] = @Original_Opc_Arqueo) AND ([Opc_ImpArqueoCiego] = @Original_Opc_ImpArqueoCiego) AND ([Opc_ImpArqueoGeneral] = @Original_Opc_ImpArqueoGeneral) AND ([Opc_ImpArqueoSimple] = @Original_Opc_ImpArqueoSimple) AND ([Opc_ImpArqueoUnaSolaVez] = @Original_Opc_ImpArqueoUnaSolaVez) AND ([Opc_CerrarTurno] = @Original_Opc_CerrarTurno) AND ([Opc_CerrarDia] = @Original_Opc_CerrarDia) AND ([Opc_ConfInformesAut] = @Original_Opc_ConfInformesAut) AND ([Opc_LiquidacionCamareros] = @Original_Opc_LiquidacionCamareros) AND ([Opc_ConceptosCaja] = @Original_Opc_ConceptosCaja) AND ([Opc_Deposito] = @Original_Opc_Deposito) AND ([Opc_CajonEnCaja] = @Original_Opc_CajonEnCaja) AND ([Opc_AnularApunte] = @Original_Opc_AnularApunte) AND ([Opc_NoBorrar_SiComprobante] = @Original_Opc_NoBorrar_SiComprobante) AND ([Opc_Fra_Rectificativas] = @Original_Opc_Fra_Rectificativas) AND ([Empleado_Vendedor] = @Original_Empleado_Vendedor) AND ([Supervisor_CP] = @Original_Supervisor_CP) AND ([Observaciones] = @Original_Observaciones) AND ([Handy_Modif_Precio] = @Original_Handy_Modif_Precio) AND ([Handy_Unidades_Negativas] = @Original_Handy_Unidades_Negativas) AND ([Handy_Anular_Linea_Envio_Cocina] = @Original_Handy_Anular_Linea_Envio_Cocina) AND ([Handy_Anular_Linea] = @Original_Handy_Anular_Linea) AND ([Handy_Traspaso_Mesas] = @Original_Handy_Traspaso_Mesas) AND ([Handy_Invitacion] = @Original_Handy_Invitacion) AND ([Handy_Anular_Linea_Comprobante] = @Original_Handy_Anular_Linea_Comprobante) AND ([Handy_Emitir_Ticket] = @Original_Handy_Emitir_Ticket) AND ([Handy_Emitir_Comprobante] = @Original_Handy_Emitir_Comprobante) AND ([Opc_ConsultaSaldo] = @Original_Opc_ConsultaSaldo) AND ([Opc_CargaTarjeta] = @Original_Opc_CargaTarjeta) AND ([Opc_Encargos] = @Original_Opc_Encargos) AND ([Activar_passWord_Presencia] = @Original_Activar_passWord_Presencia) AND ([Acceso_Informes] = @Original_Acceso_Informes) AND ([Opc_UtilidadExterna] = @Original_Opc_UtilidadExterna) AND ([Opc_EnvioSMS] = @Original_Opc_EnvioSMS) AND ([Opc_Cierres_Centralizados] = @Original_Opc_Cierres_Centralizados) AND ([Opc_BorradorConsumiciones] = @Original_Opc_BorradorConsumiciones) AND ([Opc_BorradorGuardarropa] = @Original_Opc_BorradorGuardarropa) AND ([Opc_InformesAutomaticos] = @Original_Opc_InformesAutomaticos) AND ([Opc_Planning] = @Original_Opc_Planning) AND ([Opc_Rtf_FichasTecnicas] = @Original_Opc_Rtf_FichasTecnicas) AND ([Handy_P1_P5] = @Original_Handy_P1_P5) AND ([Handy_SepararComanda] = @Original_Handy_SepararComanda) AND ([Opc_ModifArqueoUnaVez] = @Original_Opc_ModifArqueoUnaVez) AND ([Opc_ChequeRegalo] = @Original_Opc_ChequeRegalo) AND ([Opc_ReservasTyC] = @Original_Opc_ReservasTyC) AND ([Opc_Arreglos] = @Original_Opc_Arreglos) AND ([Opc_UtilidadesCajonAut] = @Original_Opc_UtilidadesCajonAut) AND ([Opc_ResumenSaldos] = @Original_Opc_ResumenSaldos) AND ([Opc_DesconexionHandys] = @Original_Opc_DesconexionHandys) AND ([Opc_VariarUniEnviadasCocina] = @Original_Opc_VariarUniEnviadasCocina) AND ([Handy_VariarUniEnviadasCocina] = @Original_Handy_VariarUniEnviadasCocina) AND ([Opc_VariarUniComprobante] = @Original_Opc_VariarUniComprobante) AND ([Handy_VariarUniComprobante] = @Original_Handy_VariarUniComprobante) AND ([Opc_AnularLineaComandaAparcada] = @Original_Opc_AnularLineaComandaAparcada) AND ([Handy_AnularLineaComandaAparcada] = @Original_Handy_AnularLineaComandaAparcada) AND ([Opc_VariarPrecioComprobante] = @Original_Opc_VariarPrecioComprobante) AND ([Handy_VariarPrecioComprobante] = @Original_Handy_VariarPrecioComprobante) AND ([Impresora_Cajon] = @Original_Impresora_Cajon) AND ([Permiso_Para_Modificar_CP] = @Original_Permiso_Para_Modificar_CP) AND ([Opc_Anular_SubLineaEnviadaCocina] = @Original_Opc_Anular_SubLineaEnviadaCocina) AND ([Handy_Anular_SubLineaEnviadaCocina] = @Original_Handy_Anular_SubLineaEnviadaCocina) AND ([Opc_Anular_SubLineaComandaAparcada] = @Original_Opc_Anular_SubLineaComandaAparcada) AND ([Handy_Anular_SubLineaComandaAparcada] = @Original_Handy_Anular_SubLineaComandaAparcada) AND ([Opc_Anular_SubLineaEmisionComprobante] = @Original_Opc_Anular_SubLineaEmisionComprobante) AND ([Handy_Anular_SubLineaEmisionComprobante] = @Original_Handy_Anular_SubLineaEmisionComprobante) AND ([SeguridadCajonAutomatico] = @Original_SeguridadCajonAutomatico) AND ([SeguridadSMARTtill] = @Original_SeguridadSMARTtill) AND ([Opc_ReabrirTurnos] = @Original_Opc_ReabrirTurnos) AND ([Opc_ModificarClientes] = @Original_Opc_ModificarClientes) AND ([Opc_EstadisticaVentas] = @Original_Opc_EstadisticaVentas) AND ([TipoJornada_CP] = @Original_TipoJornada_CP) AND ([Horas_LunesCP] = @Original_Horas_LunesCP) AND ([HorasPactadas_LuneasCP] = @Original_HorasPactadas_LuneasCP) AND ([Horas_MartesCP] = @Original_Horas_MartesCP) AND ([HorasPactadas_MartesCP] = @Original_HorasPactadas_MartesCP) AND ([Horas_MiercolesCP] = @Original_Horas_MiercolesCP) AND ([HorasPactadas_MiercolesCP] = @Original_HorasPactadas_MiercolesCP) AND ([Horas_JuevesCP] = @Original_Horas_JuevesCP) AND ([HorasPactadas_JuevesCP] = @Original_HorasPactadas_JuevesCP) AND ([Horas_ViernesCP] = @Original_Horas_ViernesCP) AND ([HorasPactadas_ViernesCP] = @Original_HorasPactadas_ViernesCP) AND ([Horas_SabadoCP] = @Original_Horas_SabadoCP) AND ([HorasPactadas_SabadoCP] = @Original_HorasPactadas_SabadoCP) AND ([Horas_DomingoCP] = @Original_Horas_DomingoCP) AND ([HorasPactadas_DomingoCP] = @Original_HorasPactadas_DomingoCP) AND ([TotalHoras] = @Original_TotalHoras) AND ([TotalHorasParciales] = @Original_TotalHorasParciales) AND ([RestriccCambioFechaInf] = @Original_RestriccCambioFechaInf) AND ([NuevosPermisos] = @Original_NuevosPermisos) AND ([PerfilInformes] = @Original_PerfilInformes) AND ([SoloInformesDelPerfil] = @Original_SoloInformesDelPerfil) AND ([SoloAccesoInformesBackOfficeWeb] = @Original_SoloAccesoInformesBackOfficeWeb) AND ([Inicio_Cta_IBAN] = @Original_Inicio_Cta_IBAN) AND ([Cuenta_Corriente] = @Original_Cuenta_Corriente) AND ([BIC] = @Original_BIC) AND ([Nombre_ListadosControlPresencia] = @Original_Nombre_ListadosControlPresencia) AND ([CodigoEmpleado_Timenet] = @Original_CodigoEmpleado_Timenet) AND ([Nexus_StaffId] = @Original_Nexus_StaffId) AND ([Nexus_StaffName] = @Original_Nexus_StaffName) AND ([Nexus_StaffReviewsURL] = @Original_Nexus_StaffReviewsURL))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comision", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_PassWord", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Presencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Zurdo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zurdo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Abrev1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Abrev2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_DtoLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DtoLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cobros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cobros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_OtrasOpciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_OtrasOpciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_TicketsFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TicketsFactura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_TraspasoMesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TraspasoMesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_BorrarTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorrarTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Dto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Propina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Propina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_TransferenciaPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TransferenciaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_RepetirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_RepetirTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AbonoTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Utilidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Utilidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_DividirFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DividirFactura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_SepararFacturas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_SepararFacturas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Recargo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AbonoPorLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoPorLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularLineaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ModificarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Supervisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Reservas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Reservas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VerBorrarCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VerBorrarCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConsultaDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaDocumentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ApuntesCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ApuntesCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Arqueo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoCiego", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoCiego", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoGeneral", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoGeneral", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoSimple", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoSimple", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoUnaSolaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoUnaSolaVez", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CerrarTurno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarTurno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CerrarDia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarDia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConfInformesAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConfInformesAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_LiquidacionCamareros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_LiquidacionCamareros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConceptosCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConceptosCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Deposito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CajonEnCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CajonEnCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularApunte", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_NoBorrar_SiComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_NoBorrar_SiComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Fra_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Vendedor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Vendedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Supervisor_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Modif_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Modif_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Unidades_Negativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Unidades_Negativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_Linea_Envio_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Envio_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Traspaso_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Traspaso_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_Linea_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Emitir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Emitir_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConsultaSaldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaSaldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CargaTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Encargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Encargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_passWord_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_passWord_Presencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Acceso_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Acceso_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_UtilidadExterna", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadExterna", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_EnvioSMS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EnvioSMS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cierres_Centralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres_Centralizados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_BorradorConsumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorConsumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_BorradorGuardarropa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorGuardarropa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_InformesAutomaticos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_InformesAutomaticos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Planning", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Planning", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Rtf_FichasTecnicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Rtf_FichasTecnicas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_P1_P5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_P1_P5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_SepararComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_SepararComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ModifArqueoUnaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModifArqueoUnaVez", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ChequeRegalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ChequeRegalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ReservasTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReservasTyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Arreglos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arreglos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_UtilidadesCajonAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadesCajonAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ResumenSaldos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ResumenSaldos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_DesconexionHandys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DesconexionHandys", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permiso_Para_Modificar_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permiso_Para_Modificar_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SeguridadCajonAutomatico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadCajonAutomatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SeguridadSMARTtill", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadSMARTtill", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ReabrirTurnos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReabrirTurnos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ModificarClientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarClientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_EstadisticaVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EstadisticaVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoJornada_CP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoJornada_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_LunesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_LunesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_LuneasCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_LuneasCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MartesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MartesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MiercolesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MiercolesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_JuevesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_JuevesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_ViernesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_ViernesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_SabadoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_SabadoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_DomingoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_DomingoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalHoras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHoras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalHorasParciales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHorasParciales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RestriccCambioFechaInf", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RestriccCambioFechaInf", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevosPermisos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevosPermisos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PerfilInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfilInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SoloInformesDelPerfil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloInformesDelPerfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SoloAccesoInformesBackOfficeWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloAccesoInformesBackOfficeWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_ListadosControlPresencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_ListadosControlPresencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoEmpleado_Timenet", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoEmpleado_Timenet", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nexus_StaffId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nexus_StaffName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nexus_StaffReviewsURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffReviewsURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Camareros] ([Codigo], [Nombre], [Direccion], [Codigo_Postal], [Poblacion], [Nif], [Tel_Fijo], [Tel_Movil], [E_Mail], [Tipo_Comision], [Tipo_Empleado], [PassWord], [Activar_PassWord], [Con_Presencia], [Zurdo], [Codigo_Pulsera], [Ruta_Grafico], [Nombre_Abrev1], [Nombre_Abrev2], [Opc_AnularLinea], [Opc_DtoLinea], [Opc_Cobros], [Opc_OtrasOpciones], [Opc_TicketsFactura], [Opc_TraspasoMesas], [Opc_BorrarTicket], [Opc_Invitacion], [Opc_Dto], [Opc_Propina], [Opc_Cajon], [Opc_TransferenciaPago], [Opc_RepetirTicket], [Opc_Caja], [Opc_Personal], [Opc_AbonoTicket], [Opc_Utilidades], [Opc_Precio], [Opc_Comprobante], [Opc_DividirFactura], [Opc_Regalo], [Opc_SepararFacturas], [Opc_Recargo], [Opc_AbonoPorLinea], [Opc_AnularLineaCocina], [Opc_ModificarPrecio], [Supervisor], [Opc_Reservas], [Opc_VerBorrarCaja], [Opc_Informes], [Opc_ConsultaDocumentos], [Opc_ApuntesCaja], [Opc_Cierres], [Opc_Arqueo], [Opc_ImpArqueoCiego], [Opc_ImpArqueoGeneral], [Opc_ImpArqueoSimple], [Opc_ImpArqueoUnaSolaVez], [Opc_CerrarTurno], [Opc_CerrarDia], [Opc_ConfInformesAut], [Opc_LiquidacionCamareros], [Opc_ConceptosCaja], [Opc_Deposito], [Opc_CajonEnCaja], [Opc_AnularApunte], [Opc_NoBorrar_SiComprobante], [Opc_Fra_Rectificativas], [Empleado_Vendedor], [Supervisor_CP], [Observaciones], [Handy_Modif_Precio], [Handy_Unidades_Negativas], [Handy_Anular_Linea_Envio_Cocina], [Handy_Anular_Linea], [Handy_Traspaso_Mesas], [Handy_Invitacion], [Handy_Anular_Linea_Comprobante], [Handy_Emitir_Ticket], [Handy_Emitir_Comprobante], [Opc_ConsultaSaldo], [Opc_CargaTarjeta], [Opc_Encargos], [Activar_passWord_Presencia], [Acceso_Informes], [Opc_UtilidadExterna], [Opc_EnvioSMS], [Opc_Cierres_Centralizados], [Opc_BorradorConsumiciones], [Opc_BorradorGuardarropa], [Opc_InformesAutomaticos], [Opc_Planning], [Opc_Rtf_FichasTecnicas], [Handy_P1_P5], [Handy_SepararComanda], [Opc_ModifArqueoUnaVez], [Opc_ChequeRegalo], [Opc_ReservasTyC], [Opc_Arreglos], [Opc_UtilidadesCajonAut], [Opc_ResumenSaldos], [Opc_DesconexionHandys], [Opc_VariarUniEnviadasCocina], [Handy_VariarUniEnviadasCocina], [Opc_VariarUniComprobante], [Handy_VariarUniComprobante], [Opc_AnularLineaComandaAparcada], [Handy_AnularLineaComandaAparcada], [Opc_VariarPrecioComprobante], [Handy_VariarPrecioComprobante], [Impresora_Cajon], [Permiso_Para_Modificar_CP], [Opc_Anular_SubLineaEnviadaCocina], [Handy_Anular_SubLineaEnviadaCocina], [Opc_Anular_SubLineaComandaAparcada], [Handy_Anular_SubLineaComandaAparcada], [Opc_Anular_SubLineaEmisionComprobante], [Handy_Anular_SubLineaEmisionComprobante], [SeguridadCajonAutomatico], [SeguridadSMARTtill], [Opc_ReabrirTurnos], [Opc_ModificarClientes], [Opc_EstadisticaVentas], [TipoJornada_CP], [Horas_LunesCP], [HorasPactadas_LuneasCP], [Horas_MartesCP], [HorasPactadas_MartesCP], [Horas_MiercolesCP], [HorasPactadas_MiercolesCP], [Horas_JuevesCP], [HorasPactadas_JuevesCP], [Horas_ViernesCP], [HorasPactadas_ViernesCP], [Horas_SabadoCP], [HorasPactadas_SabadoCP], [Horas_DomingoCP], [HorasPactadas_DomingoCP], [TotalHoras], [TotalHorasParciales], [RestriccCambioFechaInf], [NuevosPermisos], [PerfilInformes], [SoloInformesDelPerfil], [SoloAccesoInformesBackOfficeWeb], [Inicio_Cta_IBAN], [Cuenta_Corriente], [BIC], [Nombre_ListadosControlPresencia], [CodigoEmpleado_Timenet], [Nexus_StaffId], [Nexus_StaffName], [Nexus_StaffReviewsURL]) VALUES (@Codigo, @Nombre, @Direccion, @Codigo_Postal, @Poblacion, @Nif, @Tel_Fijo, @Tel_Movil, @E_Mail, @Tipo_Comision, @Tipo_Empleado, @PassWord, @Activar_PassWord, @Con_Presencia, @Zurdo, @Codigo_Pulsera, @Ruta_Grafico, @Nombre_Abrev1, @Nombre_Abrev2, @Opc_AnularLinea, @Opc_DtoLinea, @Opc_Cobros, @Opc_OtrasOpciones, @Opc_TicketsFactura, @Opc_TraspasoMesas, @Opc_BorrarTicket, @Opc_Invitacion, @Opc_Dto, @Opc_Propina, @Opc_Cajon, @Opc_TransferenciaPago, @Opc_RepetirTicket, @Opc_Caja, @Opc_Personal, @Opc_AbonoTicket, @Opc_Utilidades, @Opc_Precio, @Opc_Comprobante, @Opc_DividirFactura, @Opc_Regalo, @Opc_SepararFacturas, @Opc_Recargo, @Opc_AbonoPorLinea, @Opc_AnularLineaCocina, @Opc_ModificarPrecio, @Supervisor, @Opc_Reservas, @Opc_VerBorrarCaja, @Opc_Informes, @Opc_ConsultaDocumentos, @Opc_ApuntesCaja, @Opc_Cierres, @Opc_Arqueo, @Opc_ImpArqueoCiego, @Opc_ImpArqueoGeneral, @Opc_ImpArqueoSimple, @Opc_ImpArqueoUnaSolaVez, @Opc_CerrarTurno, @Opc_CerrarDia, @Opc_ConfInformesAut, @Opc_LiquidacionCamareros, @Opc_ConceptosCaja, @Opc_Deposito, @Opc_CajonEnCaja, @Opc_AnularApunte, @Opc_NoBorrar_SiComprobante, @Opc_Fra_Rectificativas, @Empleado_Vendedor, @Supervisor_CP, @Observaciones, @Handy_Modif_Precio, @Handy_Unidades_Negativas, @Handy_Anular_Linea_Envio_Cocina, @Handy_Anular_Linea, @Handy_Traspaso_Mesas, @Handy_Invitacion, @Handy_Anular_Linea_Comprobante, @Handy_Emitir_Ticket, @Handy_Emitir_Comprobante, @Opc_ConsultaSaldo, @Opc_CargaTarjeta, @Opc_Encargos, @Activar_passWord_Presencia, @Acceso_Informes, @Opc_UtilidadExterna, @Opc_EnvioSMS, @Opc_Cierres_Centralizados, @Opc_BorradorConsumiciones, @Opc_BorradorGuardarropa, @Opc_InformesAutomaticos, @Opc_Planning, @Opc_Rtf_FichasTecnicas, @Handy_P1_P5, @Handy_SepararComanda, @Opc_ModifArqueoUnaVez, @Opc_ChequeRegalo, @Opc_ReservasTyC, @Opc_Arreglos, @Opc_UtilidadesCajonAut, @Opc_ResumenSaldos, @Opc_DesconexionHandys, @Opc_VariarUniEnviadasCocina, @Handy_VariarUniEnviadasCocina, @Opc_VariarUniComprobante, @Handy_VariarUniComprobante, @Opc_AnularLineaComandaAparcada, @Handy_AnularLineaComandaAparcada, @Opc_VariarPrecioComprobante, @Handy_VariarPrecioComprobante, @Impresora_Cajon, @Permiso_Para_Modificar_CP, @Opc_Anular_SubLineaEnviadaCocina, @Handy_Anular_SubLineaEnviadaCocina, @Opc_Anular_SubLineaComandaAparcada, @Handy_Anular_SubLineaComandaAparcada, @Opc_Anular_SubLineaEmisionComprobante, @Handy_Anular_SubLineaEmisionComprobante, @SeguridadCajonAutomatico, @SeguridadSMARTtill, @Opc_ReabrirTurnos, @Opc_ModificarClientes, @Opc_EstadisticaVentas, @TipoJornada_CP, @Horas_LunesCP, @HorasPactadas_LuneasCP, @Horas_MartesCP, @HorasPactadas_MartesCP, @Horas_MiercolesCP, @HorasPactadas_MiercolesCP, @Horas_JuevesCP, @HorasPactadas_JuevesCP, @Horas_ViernesCP, @HorasPactadas_ViernesCP, @Horas_SabadoCP, @HorasPactadas_SabadoCP, @Horas_DomingoCP, @HorasPactadas_DomingoCP, @TotalHoras, @TotalHorasParciales, @RestriccCambioFechaInf, @NuevosPermisos, @PerfilInformes, @SoloInformesDelPerfil, @SoloAccesoInformesBackOfficeWeb, @Inicio_Cta_IBAN, @Cuenta_Corriente, @BIC, @Nombre_ListadosControlPresencia, @CodigoEmpleado_Timenet, @Nexus_StaffId, @Nexus_StaffName, @Nexus_StaffReviewsURL)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comision", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_PassWord", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Presencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zurdo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zurdo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Abrev1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Abrev2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_DtoLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DtoLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cobros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cobros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_OtrasOpciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_OtrasOpciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_TicketsFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TicketsFactura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_TraspasoMesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TraspasoMesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_BorrarTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorrarTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Dto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Propina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Propina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_TransferenciaPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TransferenciaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_RepetirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_RepetirTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AbonoTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Utilidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Utilidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_DividirFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DividirFactura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_SepararFacturas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_SepararFacturas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Recargo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AbonoPorLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoPorLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularLineaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ModificarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Supervisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Reservas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Reservas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VerBorrarCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VerBorrarCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConsultaDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaDocumentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ApuntesCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ApuntesCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Arqueo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoCiego", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoCiego", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoGeneral", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoGeneral", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoSimple", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoSimple", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoUnaSolaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoUnaSolaVez", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CerrarTurno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarTurno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CerrarDia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarDia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConfInformesAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConfInformesAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_LiquidacionCamareros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_LiquidacionCamareros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConceptosCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConceptosCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Deposito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CajonEnCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CajonEnCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularApunte", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_NoBorrar_SiComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_NoBorrar_SiComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Fra_Rectificativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Vendedor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Vendedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Supervisor_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Modif_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Modif_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Unidades_Negativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Unidades_Negativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_Linea_Envio_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Envio_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Traspaso_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Traspaso_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_Linea_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Emitir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Emitir_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConsultaSaldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaSaldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CargaTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Encargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Encargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_passWord_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_passWord_Presencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Acceso_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Acceso_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_UtilidadExterna", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadExterna", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_EnvioSMS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EnvioSMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cierres_Centralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres_Centralizados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_BorradorConsumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorConsumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_BorradorGuardarropa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorGuardarropa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_InformesAutomaticos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_InformesAutomaticos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Planning", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Planning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Rtf_FichasTecnicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Rtf_FichasTecnicas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_P1_P5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_P1_P5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_SepararComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_SepararComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ModifArqueoUnaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModifArqueoUnaVez", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ChequeRegalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ChequeRegalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ReservasTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReservasTyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Arreglos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arreglos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_UtilidadesCajonAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadesCajonAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ResumenSaldos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ResumenSaldos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_DesconexionHandys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DesconexionHandys", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permiso_Para_Modificar_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permiso_Para_Modificar_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SeguridadCajonAutomatico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadCajonAutomatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SeguridadSMARTtill", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadSMARTtill", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ReabrirTurnos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReabrirTurnos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ModificarClientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarClientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_EstadisticaVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EstadisticaVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoJornada_CP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoJornada_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_LunesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_LunesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_LuneasCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_LuneasCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MartesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MartesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MiercolesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MiercolesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_JuevesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_JuevesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_ViernesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_ViernesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_SabadoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_SabadoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_DomingoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_DomingoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalHoras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHoras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalHorasParciales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHorasParciales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RestriccCambioFechaInf", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RestriccCambioFechaInf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NuevosPermisos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevosPermisos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfilInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfilInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SoloInformesDelPerfil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloInformesDelPerfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SoloAccesoInformesBackOfficeWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloAccesoInformesBackOfficeWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_ListadosControlPresencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_ListadosControlPresencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoEmpleado_Timenet", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoEmpleado_Timenet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nexus_StaffId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nexus_StaffName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nexus_StaffReviewsURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffReviewsURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Camareros] SET [Codigo] = @Codigo, [Nombre] = @Nombre, [Direccion] = @Direccion, [Codigo_Postal] = @Codigo_Postal, [Poblacion] = @Poblacion, [Nif] = @Nif, [Tel_Fijo] = @Tel_Fijo, [Tel_Movil] = @Tel_Movil, [E_Mail] = @E_Mail, [Tipo_Comision] = @Tipo_Comision, [Tipo_Empleado] = @Tipo_Empleado, [PassWord] = @PassWord, [Activar_PassWord] = @Activar_PassWord, [Con_Presencia] = @Con_Presencia, [Zurdo] = @Zurdo, [Codigo_Pulsera] = @Codigo_Pulsera, [Ruta_Grafico] = @Ruta_Grafico, [Nombre_Abrev1] = @Nombre_Abrev1, [Nombre_Abrev2] = @Nombre_Abrev2, [Opc_AnularLinea] = @Opc_AnularLinea, [Opc_DtoLinea] = @Opc_DtoLinea, [Opc_Cobros] = @Opc_Cobros, [Opc_OtrasOpciones] = @Opc_OtrasOpciones, [Opc_TicketsFactura] = @Opc_TicketsFactura, [Opc_TraspasoMesas] = @Opc_TraspasoMesas, [Opc_BorrarTicket] = @Opc_BorrarTicket, [Opc_Invitacion] = @Opc_Invitacion, [Opc_Dto] = @Opc_Dto, [Opc_Propina] = @Opc_Propina, [Opc_Cajon] = @Opc_Cajon, [Opc_TransferenciaPago] = @Opc_TransferenciaPago, [Opc_RepetirTicket] = @Opc_RepetirTicket, [Opc_Caja] = @Opc_Caja, [Opc_Personal] = @Opc_Personal, [Opc_AbonoTicket] = @Opc_AbonoTicket, [Opc_Utilidades] = @Opc_Utilidades, [Opc_Precio] = @Opc_Precio, [Opc_Comprobante] = @Opc_Comprobante, [Opc_DividirFactura] = @Opc_DividirFactura, [Opc_Regalo] = @Opc_Regalo, [Opc_SepararFacturas] = @Opc_SepararFacturas, [Opc_Recargo] = @Opc_Recargo, [Opc_AbonoPorLinea] = @Opc_AbonoPorLinea, [Opc_AnularLineaCocina] = @Opc_AnularLineaCocina, [Opc_ModificarPrecio] = @Opc_ModificarPrecio, [Supervisor] = @Supervisor, [Opc_Reservas] = @Opc_Reservas, [Opc_VerBorrarCaja] = @Opc_VerBorrarCaja, [Opc_Informes] = @Opc_Informes, [Opc_ConsultaDocumentos] = @Opc_ConsultaDocumentos, [Opc_ApuntesCaja] = @Opc_ApuntesCaja, [Opc_Cierres] = @Opc_Cierres, [Opc_Arqueo] = @Opc_Arqueo, [Opc_ImpArqueoCiego] = @Opc_ImpArqueoCiego, [Opc_ImpArqueoGeneral] = @Opc_ImpArqueoGeneral, [Opc_ImpArqueoSimple] = @Opc_ImpArqueoSimple, [Opc_ImpArqueoUnaSolaVez] = @Opc_ImpArqueoUnaSolaVez, [Opc_CerrarTurno] = @Opc_CerrarTurno, [Opc_CerrarDia] = @Opc_CerrarDia, [Opc_ConfInformesAut] = @Opc_ConfInformesAut, [Opc_LiquidacionCamareros] = @Opc_LiquidacionCamareros, [Opc_ConceptosCaja] = @Opc_ConceptosCaja, [Opc_Deposito] = @Opc_Deposito, [Opc_CajonEnCaja] = @Opc_CajonEnCaja, [Opc_AnularApunte] = @Opc_AnularApunte, [Opc_NoBorrar_SiComprobante] = @Opc_NoBorrar_SiComprobante, [Opc_Fra_Rectificativas] = @Opc_Fra_Rectificativas, [Empleado_Vendedor] = @Empleado_Vendedor, [Supervisor_CP] = @Supervisor_CP, [Observaciones] = @Observaciones, [Handy_Modif_Precio] = @Handy_Modif_Precio, [Handy_Unidades_Negativas] = @Handy_Unidades_Negativas, [Handy_Anular_Linea_Envio_Cocina] = @Handy_Anular_Linea_Envio_Cocina, [Handy_Anular_Linea] = @Handy_Anular_Linea, [Handy_Traspaso_Mesas] = @Handy_Traspaso_Mesas, [Handy_Invitacion] = @Handy_Invitacion, [Handy_Anular_Linea_Comprobante] = @Handy_Anular_Linea_Comprobante, [Handy_Emitir_Ticket] = @Handy_Emitir_Ticket, [Handy_Emitir_Comprobante] = @Handy_Emitir_Comprobante, [Opc_ConsultaSaldo] = @Opc_ConsultaSaldo, [Opc_CargaTarjeta] = @Opc_CargaTarjeta, [Opc_Encargos] = @Opc_Encargos, [Activar_passWord_Presencia] = @Activar_passWord_Presencia, [Acceso_Informes] = @Acceso_Informes, [Opc_UtilidadExterna] = @Opc_UtilidadExterna, [Opc_EnvioSMS] = @Opc_EnvioSMS, [Opc_Cierres_Centralizados] = @Opc_Cierres_Centralizados, [Opc_BorradorConsumiciones] = @Opc_BorradorConsumiciones, [Opc_BorradorGuardarropa] = @Opc_BorradorGuardarropa, [Opc_InformesAutomaticos] = @Opc_InformesAutomaticos, [Opc_Planning] = @Opc_Planning, [Opc_Rtf_FichasTecnicas] = @Opc_Rtf_FichasTecnicas, [Handy_P1_P5] = @Handy_P1_P5, [Handy_SepararComanda] = @Handy_SepararComanda, [Opc_ModifArqueoUnaVez] = @Opc_ModifArqueoUnaVez, [Opc_ChequeRegalo] = @Opc_ChequeRegalo, [Opc_ReservasTyC] = @Opc_ReservasTyC, [Opc_Arreglos] = @Opc_Arreglos, [Opc_UtilidadesCajonAut] = @Opc_UtilidadesCajonAut, [Opc_ResumenSaldos] = @Opc_ResumenSaldos, [Opc_DesconexionHandys] = @Opc_DesconexionHandys, [Opc_VariarUniEnviadasCocina] = @Opc_VariarUniEnviadasCocina, [Handy_VariarUniEnviadasCocina] = @Handy_VariarUniEnviadasCocina, [Opc_VariarUniComprobante] = @Opc_VariarUniComprobante, [Handy_VariarUniComprobante] = @Handy_VariarUniComprobante, [Opc_AnularLineaComandaAparcada] = @Opc_AnularLineaComandaAparcada, [Handy_AnularLineaComandaAparcada] = @Handy_AnularLineaComandaAparcada, [Opc_VariarPrecioComprobante] = @Opc_VariarPrecioComprobante, [Handy_VariarPrecioComprobante] = @Handy_VariarPrecioComprobante, [Impresora_Cajon] = @Impresora_Cajon, [Permiso_Para_Modificar_CP] = @Permiso_Para_Modificar_CP, [Opc_Anular_SubLineaEnviadaCocina] = @Opc_Anular_SubLineaEnviadaCocina, [Handy_Anular_SubLineaEnviadaCocina] = @Handy_Anular_SubLineaEnviadaCocina, [Opc_Anular_SubLineaComandaAparcada] = @Opc_Anular_SubLineaComandaAparcada, [Handy_Anular_SubLineaComandaAparcada] = @Handy_Anular_SubLineaComandaAparcada, [Opc_Anular_SubLineaEmisionComprobante] = @Opc_Anular_SubLineaEmisionComprobante, [Handy_Anular_SubLineaEmisionComprobante] = @Handy_Anular_SubLineaEmisionComprobante, [SeguridadCajonAutomatico] = @SeguridadCajonAutomatico, [SeguridadSMARTtill] = @SeguridadSMARTtill, [Opc_ReabrirTurnos] = @Opc_ReabrirTurnos, [Opc_ModificarClientes] = @Opc_ModificarClientes, [Opc_EstadisticaVentas] = @Opc_EstadisticaVentas, [TipoJornada_CP] = @TipoJornada_CP, [Horas_LunesCP] = @Horas_LunesCP, [HorasPactadas_LuneasCP] = @HorasPactadas_LuneasCP, [Horas_MartesCP] = @Horas_MartesCP, [HorasPactadas_MartesCP] = @HorasPactadas_MartesCP, [Horas_MiercolesCP] = @Horas_MiercolesCP, [HorasPactadas_MiercolesCP] = @HorasPactadas_MiercolesCP, [Horas_JuevesCP] = @Horas_JuevesCP, [HorasPactadas_JuevesCP] = @HorasPactadas_JuevesCP, [Horas_ViernesCP] = @Horas_ViernesCP, [HorasPactadas_ViernesCP] = @HorasPactadas_ViernesCP, [Horas_SabadoCP] = @Horas_SabadoCP, [HorasPactadas_SabadoCP] = @HorasPactadas_SabadoCP, [Horas_DomingoCP] = @Horas_DomingoCP, [HorasPactadas_DomingoCP] = @HorasPactadas_DomingoCP, [TotalHoras] = @TotalHoras, [TotalHorasParciales] = @TotalHorasParciales, [RestriccCambioFechaInf] = @RestriccCambioFechaInf, [NuevosPermisos] = @NuevosPermisos, [PerfilInformes] = @PerfilInformes, [SoloInformesDelPerfil] = @SoloInformesDelPerfil, [SoloAccesoInformesBackOfficeWeb] = @SoloAccesoInformesBackOfficeWeb, [Inicio_Cta_IBAN] = @Inicio_Cta_IBAN, [Cuenta_Corriente] = @Cuenta_Corriente, [BIC] = @BIC, [Nombre_ListadosControlPresencia] = @Nombre_ListadosControlPresencia, [CodigoEmpleado_Timenet] = @CodigoEmpleado_Timenet, [Nexus_StaffId] = @Nexus_StaffId, [Nexus_StaffName] = @Nexus_StaffName, [Nexus_StaffReviewsURL] = @Nexus_StaffReviewsURL WHERE (([Codigo] = @Original_Codigo) AND ([Nombre] = @Original_Nombre) AND ([Direccion] = @Original_Direccion) AND ([Codigo_Postal] = @Original_Codigo_Postal) AND ([Poblacion] = @Original_Poblacion) AND ([Nif] = @Original_Nif) AND ([Tel_Fijo] = @Original_Tel_Fijo) AND ([Tel_Movil] = @Original_Tel_Movil) AND ([E_Mail] = @Original_E_Mail) AND ([Tipo_Comision] = @Original_Tipo_Comision) AND ([Tipo_Empleado] = @Original_Tipo_Empleado) AND ([PassWord] = @Original_PassWord) AND ([Activar_PassWord] = @Original_Activar_PassWord) AND ([Con_Presencia] = @Original_Con_Presencia) AND ([Zurdo] = @Original_Zurdo) AND ([Codigo_Pulsera] = @Original_Codigo_Pulsera) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Nombre_Abrev1] = @Original_Nombre_Abrev1) AND ([Nombre_Abrev2] = @Original_Nombre_Abrev2) AND ([Opc_AnularLinea] = @Original_Opc_AnularLinea) AND ([Opc_DtoLinea] = @Original_Opc_DtoLinea) AND ([Opc_Cobros] = @Original_Opc_Cobros) AND ([Opc_OtrasOpciones] = @Original_Opc_OtrasOpciones) AND ([Opc_TicketsFactura] = @Original_Opc_TicketsFactura) AND ([Opc_TraspasoMesas] = @Original_Opc_TraspasoMesas) AND ([Opc_BorrarTicket] = @Original_Opc_BorrarTicket) AND ([Opc_Invitacion] = @Original_Opc_Invitacion) AND ([Opc_Dto] = @Original_Opc_Dto) AND ([Opc_Propina] = @Original_Opc_Propina) AND ([Opc_Cajon] = @Original_Opc_Cajon) AND ([Opc_TransferenciaPago] = @Original_Opc_TransferenciaPago) AND ([Opc_RepetirTicket] = @Original_Opc_RepetirTicket) AND ([Opc_Caja] = @Original_Opc_Caja) AND ([Opc_Personal] = @Original_Opc_Personal) AND ([Opc_AbonoTicket] = @Original_Opc_AbonoTicket) AND ([Opc_Utilidades] = @Original_Opc_Utilidades) AND ([Opc_Precio] = @Original_Opc_Precio) AND ([Opc_Comprobante] = @Original_Opc_Comprobante) AND ([Opc_DividirFactura] = @Original_Opc_DividirFactura) AND ([Opc_Regalo] = @Original_Opc_Regalo) AND ([Opc_SepararFacturas] = @Original_Opc_SepararFacturas) AND ([Opc_Recargo] = @Original_Opc_Recargo) AND ([Opc_AbonoPorLinea] = @Original_Opc_AbonoPorLinea) AND ([Opc_AnularLineaCocina] = @Original_Opc_AnularLineaCocina) AND ([Opc_ModificarPrecio] = @Original_Opc_ModificarPrecio) AND ([Supervisor] = @Original_Supervisor) AND ([Opc_Reservas] = @Original_Opc_Reservas) AND ([Opc_VerBorrarCaja] = @Original_Opc_VerBorrarCaja) AND ([Opc_Informes] = @Original_Opc_Informes) AND ([Opc_ConsultaDocumentos] = @Original_Opc_ConsultaDocumentos) AND ([Opc_ApuntesCaja] = @Original_Opc_ApuntesCaja) AND ([Opc_Cierres] = @Original_Opc_Cierres) AND ([Opc_Arqueo] = @Original_Opc_Arqueo) AND ([Opc_ImpArqueoCiego] = @Original_Opc_ImpArqueoCiego) AND ([Opc_ImpArqueoGeneral] = @Original_Opc_ImpArqueoGeneral) AND ([Opc_ImpArqueoSimple] = @Original_Opc_ImpArqueoSimple) AND ([Opc_ImpArqueoUnaSolaVez] = @Original_Opc_ImpArqueoUnaSolaVez) AND ([Opc_CerrarTurno] = @Original_Opc_CerrarTurno) AND ([Opc_CerrarDia] = @Original_Opc_CerrarDia) AND ([Opc_ConfInformesAut] = @Original_Opc_ConfInformesAut) AND ([Opc_LiquidacionCamareros] = @Original_Opc_LiquidacionCamareros) AND ([Opc_ConceptosCaja] = @Original_Opc_ConceptosCaja) AND ([Opc_Deposito] = @Original_Opc_Deposito) AND ([Opc_CajonEnCaja] = @Original_Opc_CajonEnCaja) AND ([Opc_AnularApunte] = @Original_Opc_AnularApunte) AND ([Opc_NoBorrar_SiComprobante] = @Original_Opc_NoBorrar_SiComprobante) AND ([Opc_Fra_Rectificativas] = @Original_Opc_Fra_Rectificativas) AND ([Empleado_Vendedor] = @Original_Empleado_Vendedor) AND ([Supervisor_CP] = @Original_Supervisor_CP) AND ([Observaciones] = @Original_Observaciones) AND ([Handy_Modif_Precio] = @Original_Handy_Modif_Precio) AND ([Handy_Unidades_Negativas] = @Original_Handy_Unidades_Negativas) AND ([Handy_Anular_Linea_Envio_Cocina] = @Original_Handy_Anular_Linea_Envio_Cocina) AND ([Handy_Anular_Linea] = @Original_Handy_Anular_Linea) AND ([Handy_Traspaso_Mesas] = @Original_Handy_Traspaso_Mesas) AND ([Handy_Invitacion] = @Original_Handy_Invitacion) AND ([Handy_Anular_Linea_Comprobante] = @Original_Handy_Anular_Linea_Comprobante) AND ([Handy_Emitir_Ticket] = @Original_Handy_Emitir_Ticket) AND ([Handy_Emitir_Comprobante] = @Original_Handy_Emitir_Comprobante) AND ([Opc_ConsultaSaldo] = @Original_Opc_ConsultaSaldo) AND ([Opc_CargaTarjeta] = @Original_Opc_CargaTarjeta) AND ([Opc_Encargos] = @Original_Opc_Encargos) AND ([Activar_passWord_Presencia] = @Original_Activar_passWord_Presencia) AND ([Acceso_Informes] = @Original_Acceso_Informes) AND ([Opc_UtilidadExterna] = @Original_Opc_UtilidadExterna) AND ([Opc_EnvioSMS] = @Original_Opc_EnvioSMS) AND ([Opc_Cierres_Centralizados] = @Original_Opc_Cierres_Centralizados) AND ([Opc_BorradorConsumiciones] = @Original_Opc_BorradorConsumiciones) AND ([Opc_BorradorGuardarropa] = @Original_Opc_BorradorGuardarropa) AND ([Opc_InformesAutomaticos] = @Original_Opc_InformesAutomaticos) AND ([Opc_Planning] = @Original_Opc_Planning) AND ([Opc_Rtf_FichasTecnicas] = @Original_Opc_Rtf_FichasTecnicas) AND ([Handy_P1_P5] = @Original_Handy_P1_P5) AND ([Handy_SepararComanda] = @Original_Handy_SepararComanda) AND ([Opc_ModifArqueoUnaVez] = @Original_Opc_ModifArqueoUnaVez) AND ([Opc_ChequeRegalo] = @Original_Opc_ChequeRegalo) AND ([Opc_ReservasTyC] = @Original_Opc_ReservasTyC) AND ([Opc_Arreglos] = @Original_Opc_Arreglos) AND ([Opc_UtilidadesCajonAut] = @Original_Opc_UtilidadesCajonAut) AND ([Opc_ResumenSaldos] = @Original_Opc_ResumenSaldos) AND ([Opc_DesconexionHandys] = @Original_Opc_DesconexionHandys) AND ([Opc_VariarUniEnviadasCocina] = @Original_Opc_VariarUniEnviadasCocina) AND ([Handy_VariarUniEnviadasCocina] = @Original_Handy_VariarUniEnviadasCocina) AND ([Opc_VariarUniComprobante] = @Original_Opc_VariarUniComprobante) AND ([Handy_VariarUniComprobante] = @Original_Handy_VariarUniComprobante) AND ([Opc_AnularLineaComandaAparcada] = @Original_Opc_AnularLineaComandaAparcada) AND ([Handy_AnularLineaComandaAparcada] = @Original_Handy_AnularLineaComandaAparcada) AND ([Opc_VariarPrecioComprobante] = @Original_Opc_VariarPrecioComprobante) AND ([Handy_VariarPrecioComprobante] = @Original_Handy_VariarPrecioComprobante) AND ([Impresora_Cajon] = @Original_Impresora_Cajon) AND ([Permiso_Para_Modificar_CP] = @Original_Permiso_Para_Modificar_CP) AND ([Opc_Anular_SubLineaEnviadaCocina] = @Original_Opc_Anular_SubLineaEnviadaCocina) AND ([Handy_Anular_SubLineaEnviadaCocina] = @Original_Handy_Anular_SubLineaEnviadaCocina) AND ([Opc_Anular_SubLineaComandaAparcada] = @Original_Opc_Anular_SubLineaComandaAparcada) AND ([Handy_Anular_SubLineaComandaAparcada] = @Original_Handy_Anular_SubLineaComandaAparcada) AND ([Opc_Anular_SubLineaEmisionComprobante] = @Original_Opc_Anular_SubLineaEmisionComprobante) AND ([Handy_Anular_SubLineaEmisionComprobante] = @Original_Handy_Anular_SubLineaEmisionComprobante) AND ([SeguridadCajonAutomatico] = @Original_SeguridadCajonAutomatico) AND ([SeguridadSMARTtill] = @Original_SeguridadSMARTtill) AND ([Opc_ReabrirTurnos] = @Original_Opc_ReabrirTurnos) AND ([Opc_ModificarClientes] = @Original_Opc_ModificarClientes) AND ([Opc_EstadisticaVentas] = @Original_Opc_EstadisticaVentas) AND ([TipoJornada_CP] = @Original_TipoJornada_CP) AND ([Horas_LunesCP] = @Original_Horas_LunesCP) AND ([HorasPactadas_LuneasCP] = @Original_HorasPactadas_LuneasCP) AND ([Horas_MartesCP] = @Original_Horas_MartesCP) AND ([HorasPactadas_MartesCP] = @Original_HorasPactadas_MartesCP) AND ([Horas_MiercolesCP] = @Original_Horas_MiercolesCP) AND ([HorasPactadas_MiercolesCP] = @Original_HorasPactadas_MiercolesCP) AND ([Horas_JuevesCP] = @Original_Horas_JuevesCP) AND ([HorasPactadas_JuevesCP] = @Original_HorasPactadas_JuevesCP) AND ([Horas_ViernesCP] = @Original_Horas_ViernesCP) AND ([HorasPactadas_ViernesCP] = @Original_HorasPactadas_ViernesCP) AND ([Horas_SabadoCP] = @Original_Horas_SabadoCP) AND ([HorasPactadas_SabadoCP] = @Original_HorasPactadas_SabadoCP) AND ([Horas_DomingoCP] = @Original_Horas_DomingoCP) AND ([HorasPactadas_DomingoCP] = @Original_HorasPactadas_DomingoCP) AND ([TotalHoras] = @Original_TotalHoras) AND ([TotalHorasParciales] = @Original_TotalHorasParciales) AND ([RestriccCambioFechaInf] = @Original_RestriccCambioFechaInf) AND ([NuevosPermisos] = @Original_NuevosPermisos) AND ([PerfilInformes] = @Original_PerfilInformes) AND ([SoloInformesDelPerfil] = @Original_SoloInformesDelPerfil) AND ([SoloAccesoInformesBackOfficeWeb] = @Original_SoloAccesoInformesBackOfficeWeb) AND ([Inicio_Cta_IBAN] = @Original_Inicio_Cta_IBAN) AND ([Cuenta_Corriente] = @Original_Cuenta_Corriente) AND ([BIC] = @Original_BIC) AND ([Nombre_ListadosControlPresencia] = @Original_Nombre_ListadosControlPresencia) AND ([CodigoEmpleado_Timenet] = @Original_CodigoEmpleado_Timenet) AND ([Nexus_StaffId] = @Original_Nexus_StaffId) AND ([Nexus_StaffName] = @Original_Nexus_StaffName) AND ([Nexus_StaffReviewsURL] = @Original_Nexus_StaffReviewsURL))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comision", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_PassWord", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Presencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zurdo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zurdo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Abrev1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Abrev2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_DtoLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DtoLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cobros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cobros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_OtrasOpciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_OtrasOpciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_TicketsFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TicketsFactura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_TraspasoMesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TraspasoMesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_BorrarTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorrarTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Dto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Propina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Propina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_TransferenciaPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TransferenciaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_RepetirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_RepetirTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AbonoTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Utilidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Utilidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_DividirFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DividirFactura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_SepararFacturas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_SepararFacturas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Recargo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AbonoPorLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoPorLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularLineaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ModificarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Supervisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Reservas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Reservas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VerBorrarCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VerBorrarCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConsultaDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaDocumentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ApuntesCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ApuntesCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Arqueo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoCiego", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoCiego", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoGeneral", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoGeneral", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoSimple", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoSimple", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ImpArqueoUnaSolaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoUnaSolaVez", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CerrarTurno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarTurno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CerrarDia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarDia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConfInformesAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConfInformesAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_LiquidacionCamareros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_LiquidacionCamareros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConceptosCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConceptosCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Deposito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CajonEnCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CajonEnCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularApunte", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_NoBorrar_SiComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_NoBorrar_SiComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Fra_Rectificativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Vendedor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Vendedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Supervisor_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Modif_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Modif_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Unidades_Negativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Unidades_Negativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_Linea_Envio_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Envio_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Traspaso_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Traspaso_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_Linea_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Emitir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Emitir_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ConsultaSaldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaSaldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_CargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CargaTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Encargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Encargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_passWord_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_passWord_Presencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Acceso_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Acceso_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_UtilidadExterna", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadExterna", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_EnvioSMS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EnvioSMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Cierres_Centralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres_Centralizados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_BorradorConsumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorConsumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_BorradorGuardarropa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorGuardarropa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_InformesAutomaticos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_InformesAutomaticos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Planning", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Planning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Rtf_FichasTecnicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Rtf_FichasTecnicas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_P1_P5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_P1_P5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_SepararComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_SepararComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ModifArqueoUnaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModifArqueoUnaVez", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ChequeRegalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ChequeRegalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ReservasTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReservasTyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Arreglos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arreglos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_UtilidadesCajonAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadesCajonAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ResumenSaldos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ResumenSaldos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_DesconexionHandys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DesconexionHandys", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permiso_Para_Modificar_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permiso_Para_Modificar_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SeguridadCajonAutomatico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadCajonAutomatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SeguridadSMARTtill", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadSMARTtill", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ReabrirTurnos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReabrirTurnos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_ModificarClientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarClientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_EstadisticaVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EstadisticaVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoJornada_CP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoJornada_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_LunesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_LunesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_LuneasCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_LuneasCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MartesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MartesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MiercolesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MiercolesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_JuevesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_JuevesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_ViernesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_ViernesCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_SabadoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_SabadoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_DomingoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_DomingoCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalHoras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHoras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalHorasParciales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHorasParciales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RestriccCambioFechaInf", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RestriccCambioFechaInf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NuevosPermisos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevosPermisos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfilInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfilInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SoloInformesDelPerfil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloInformesDelPerfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SoloAccesoInformesBackOfficeWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloAccesoInformesBackOfficeWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_ListadosControlPresencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_ListadosControlPresencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoEmpleado_Timenet", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoEmpleado_Timenet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nexus_StaffId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nexus_StaffName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nexus_StaffReviewsURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffReviewsURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comision", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_PassWord", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Presencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Zurdo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zurdo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Abrev1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Abrev2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Abrev2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_DtoLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DtoLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cobros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cobros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_OtrasOpciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_OtrasOpciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_TicketsFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TicketsFactura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_TraspasoMesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TraspasoMesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_BorrarTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorrarTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Dto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Propina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Propina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_TransferenciaPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_TransferenciaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_RepetirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_RepetirTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AbonoTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Utilidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Utilidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_DividirFactura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DividirFactura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_SepararFacturas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_SepararFacturas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Recargo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AbonoPorLinea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AbonoPorLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularLineaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ModificarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Supervisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Reservas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Reservas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VerBorrarCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VerBorrarCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConsultaDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaDocumentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ApuntesCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ApuntesCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Arqueo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoCiego", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoCiego", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoGeneral", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoGeneral", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoSimple", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoSimple", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ImpArqueoUnaSolaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ImpArqueoUnaSolaVez", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CerrarTurno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarTurno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CerrarDia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CerrarDia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConfInformesAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConfInformesAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_LiquidacionCamareros", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_LiquidacionCamareros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConceptosCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConceptosCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Deposito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CajonEnCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CajonEnCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularApunte", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_NoBorrar_SiComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_NoBorrar_SiComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Fra_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Vendedor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Vendedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Supervisor_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Supervisor_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Modif_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Modif_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Unidades_Negativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Unidades_Negativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_Linea_Envio_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Envio_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Traspaso_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Traspaso_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_Linea_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_Linea_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Emitir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Emitir_Comprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Emitir_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ConsultaSaldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ConsultaSaldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_CargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_CargaTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Encargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Encargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_passWord_Presencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_passWord_Presencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Acceso_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Acceso_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_UtilidadExterna", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadExterna", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_EnvioSMS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EnvioSMS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Cierres_Centralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Cierres_Centralizados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_BorradorConsumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorConsumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_BorradorGuardarropa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_BorradorGuardarropa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_InformesAutomaticos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_InformesAutomaticos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Planning", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Planning", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Rtf_FichasTecnicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Rtf_FichasTecnicas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_P1_P5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_P1_P5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_SepararComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_SepararComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ModifArqueoUnaVez", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModifArqueoUnaVez", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ChequeRegalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ChequeRegalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ReservasTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReservasTyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Arreglos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Arreglos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_UtilidadesCajonAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_UtilidadesCajonAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ResumenSaldos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ResumenSaldos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_DesconexionHandys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_DesconexionHandys", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_VariarUniEnviadasCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniEnviadasCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarUniComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_VariarUniComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarUniComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_AnularLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_AnularLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_VariarPrecioComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_VariarPrecioComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permiso_Para_Modificar_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permiso_Para_Modificar_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEnviadaCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_SubLineaComandaAparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaComandaAparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Handy_Anular_SubLineaEmisionComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SeguridadCajonAutomatico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadCajonAutomatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SeguridadSMARTtill", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SeguridadSMARTtill", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ReabrirTurnos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ReabrirTurnos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_ModificarClientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_ModificarClientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_EstadisticaVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_EstadisticaVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoJornada_CP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoJornada_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_LunesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_LunesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_LuneasCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_LuneasCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MartesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_MartesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MartesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_MiercolesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_MiercolesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_MiercolesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_JuevesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_JuevesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_JuevesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_ViernesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_ViernesCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_ViernesCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_SabadoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_SabadoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_SabadoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas_DomingoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas_DomingoCP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasPactadas_DomingoCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalHoras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHoras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalHorasParciales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalHorasParciales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RestriccCambioFechaInf", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RestriccCambioFechaInf", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevosPermisos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevosPermisos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PerfilInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfilInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SoloInformesDelPerfil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloInformesDelPerfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SoloAccesoInformesBackOfficeWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SoloAccesoInformesBackOfficeWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_ListadosControlPresencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_ListadosControlPresencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoEmpleado_Timenet", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoEmpleado_Timenet", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nexus_StaffId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nexus_StaffName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nexus_StaffReviewsURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nexus_StaffReviewsURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Nif As String, ByVal Tel_Fijo As String, ByVal Tel_Movil As String, ByVal E_Mail As String, ByVal Tipo_Comision As Decimal, ByVal Tipo_Empleado As Decimal, ByVal PassWord As String, ByVal Activar_PassWord As Boolean, ByVal Con_Presencia As Boolean, ByVal Zurdo As Boolean, ByVal Codigo_Pulsera As String, ByVal Ruta_Grafico As String, ByVal Nombre_Abrev1 As String, ByVal Nombre_Abrev2 As String, ByVal Opc_AnularLinea As Boolean, ByVal Opc_DtoLinea As Boolean, ByVal Opc_Cobros As Boolean, ByVal Opc_OtrasOpciones As Boolean, ByVal Opc_TicketsFactura As Boolean, ByVal Opc_TraspasoMesas As Boolean, ByVal Opc_BorrarTicket As Boolean, ByVal Opc_Invitacion As Boolean, ByVal Opc_Dto As Boolean, ByVal Opc_Propina As Boolean, ByVal Opc_Cajon As Boolean, ByVal Opc_TransferenciaPago As Boolean, ByVal Opc_RepetirTicket As Boolean, ByVal Opc_Caja As Boolean, ByVal Opc_Personal As Boolean, ByVal Opc_AbonoTicket As Boolean, ByVal Opc_Utilidades As Boolean, ByVal Opc_Precio As Boolean, ByVal Opc_Comprobante As Boolean, ByVal Opc_DividirFactura As Boolean, ByVal Opc_Regalo As Boolean, ByVal Opc_SepararFacturas As Boolean, ByVal Opc_Recargo As Boolean, ByVal Opc_AbonoPorLinea As Boolean, ByVal Opc_AnularLineaCocina As Boolean, ByVal Opc_ModificarPrecio As Boolean, ByVal Supervisor As Boolean, ByVal Opc_Reservas As Boolean, ByVal Opc_VerBorrarCaja As Boolean, ByVal Opc_Informes As Boolean, ByVal Opc_ConsultaDocumentos As Boolean, ByVal Opc_ApuntesCaja As Boolean, ByVal Opc_Cierres As Boolean, ByVal Opc_Arqueo As Boolean, ByVal Opc_ImpArqueoCiego As Boolean, ByVal Opc_ImpArqueoGeneral As Boolean, ByVal Opc_ImpArqueoSimple As Boolean, ByVal Opc_ImpArqueoUnaSolaVez As Boolean, ByVal Opc_CerrarTurno As Boolean, ByVal Opc_CerrarDia As Boolean, ByVal Opc_ConfInformesAut As Boolean, ByVal Opc_LiquidacionCamareros As Boolean, ByVal Opc_ConceptosCaja As Boolean, ByVal Opc_Deposito As Boolean, ByVal Opc_CajonEnCaja As Boolean, ByVal Opc_AnularApunte As Boolean, ByVal Opc_NoBorrar_SiComprobante As Boolean, ByVal Opc_Fra_Rectificativas As Boolean, ByVal Empleado_Vendedor As Boolean, ByVal Supervisor_CP As Boolean, ByVal Observaciones As String, ByVal Handy_Modif_Precio As Boolean, ByVal Handy_Unidades_Negativas As Boolean, ByVal Handy_Anular_Linea_Envio_Cocina As Boolean, ByVal Handy_Anular_Linea As Boolean, ByVal Handy_Traspaso_Mesas As Boolean, ByVal Handy_Invitacion As Boolean, ByVal Handy_Anular_Linea_Comprobante As Boolean, ByVal Handy_Emitir_Ticket As Boolean, ByVal Handy_Emitir_Comprobante As Boolean, ByVal Opc_ConsultaSaldo As Boolean, ByVal Opc_CargaTarjeta As Boolean, ByVal Opc_Encargos As Boolean, ByVal Activar_passWord_Presencia As Boolean, ByVal Acceso_Informes As Boolean, ByVal Opc_UtilidadExterna As Boolean, ByVal Opc_EnvioSMS As Boolean, ByVal Opc_Cierres_Centralizados As Boolean, ByVal Opc_BorradorConsumiciones As Boolean, ByVal Opc_BorradorGuardarropa As Boolean, ByVal Opc_InformesAutomaticos As Boolean, ByVal Opc_Planning As Boolean, ByVal Opc_Rtf_FichasTecnicas As Boolean, ByVal Handy_P1_P5 As Boolean, ByVal Handy_SepararComanda As Boolean, ByVal Opc_ModifArqueoUnaVez As Boolean, ByVal Opc_ChequeRegalo As Boolean, ByVal Opc_ReservasTyC As Boolean, ByVal Opc_Arreglos As Boolean, ByVal Opc_UtilidadesCajonAut As Boolean, ByVal Opc_ResumenSaldos As Boolean, ByVal Opc_DesconexionHandys As Boolean, ByVal Opc_VariarUniEnviadasCocina As Boolean, ByVal Handy_VariarUniEnviadasCocina As Boolean, ByVal Opc_VariarUniComprobante As Boolean, ByVal Handy_VariarUniComprobante As Boolean, ByVal Opc_AnularLineaComandaAparcada As Boolean, ByVal Handy_AnularLineaComandaAparcada As Boolean, ByVal Opc_VariarPrecioComprobante As Boolean, ByVal Handy_VariarPrecioComprobante As Boolean, ByVal Impresora_Cajon As Decimal, ByVal Permiso_Para_Modificar_CP As Boolean, ByVal Opc_Anular_SubLineaEnviadaCocina As Boolean, ByVal Handy_Anular_SubLineaEnviadaCocina As Boolean, ByVal Opc_Anular_SubLineaComandaAparcada As Boolean, ByVal Handy_Anular_SubLineaComandaAparcada As Boolean, ByVal Opc_Anular_SubLineaEmisionComprobante As Boolean, ByVal Handy_Anular_SubLineaEmisionComprobante As Boolean, ByVal SeguridadCajonAutomatico As Integer, ByVal SeguridadSMARTtill As Integer, ByVal Opc_ReabrirTurnos As Boolean, ByVal Opc_ModificarClientes As Boolean, ByVal Opc_EstadisticaVentas As Boolean, ByVal TipoJornada_CP As Decimal, ByVal Horas_LunesCP As Decimal, ByVal HorasPactadas_LuneasCP As Decimal, ByVal Horas_MartesCP As Decimal, ByVal HorasPactadas_MartesCP As Decimal, ByVal Horas_MiercolesCP As Decimal, ByVal HorasPactadas_MiercolesCP As Decimal, ByVal Horas_JuevesCP As Decimal, ByVal HorasPactadas_JuevesCP As Decimal, ByVal Horas_ViernesCP As Decimal, ByVal HorasPactadas_ViernesCP As Decimal, ByVal Horas_SabadoCP As Decimal, ByVal HorasPactadas_SabadoCP As Decimal, ByVal Horas_DomingoCP As Decimal, ByVal HorasPactadas_DomingoCP As Decimal, ByVal TotalHoras As Decimal, ByVal TotalHorasParciales As Decimal, ByVal RestriccCambioFechaInf As Boolean, ByVal NuevosPermisos As String, ByVal PerfilInformes As Decimal, ByVal SoloInformesDelPerfil As Boolean, ByVal SoloAccesoInformesBackOfficeWeb As Boolean, ByVal Inicio_Cta_IBAN As String, ByVal Cuenta_Corriente As String, ByVal BIC As String, ByVal Nombre_ListadosControlPresencia As String, ByVal CodigoEmpleado_Timenet As String, ByVal Nexus_StaffId As Integer, ByVal Nexus_StaffName As String, ByVal Nexus_StaffReviewsURL As String, ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Direccion As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Nif As String, ByVal Original_Tel_Fijo As String, ByVal Original_Tel_Movil As String, ByVal Original_E_Mail As String, ByVal Original_Tipo_Comision As Decimal, ByVal Original_Tipo_Empleado As Decimal, ByVal Original_PassWord As String, ByVal Original_Activar_PassWord As Boolean, ByVal Original_Con_Presencia As Boolean, ByVal Original_Zurdo As Boolean, ByVal Original_Codigo_Pulsera As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Nombre_Abrev1 As String, ByVal Original_Nombre_Abrev2 As String, ByVal Original_Opc_AnularLinea As Boolean, ByVal Original_Opc_DtoLinea As Boolean, ByVal Original_Opc_Cobros As Boolean, ByVal Original_Opc_OtrasOpciones As Boolean, ByVal Original_Opc_TicketsFactura As Boolean, ByVal Original_Opc_TraspasoMesas As Boolean, ByVal Original_Opc_BorrarTicket As Boolean, ByVal Original_Opc_Invitacion As Boolean, ByVal Original_Opc_Dto As Boolean, ByVal Original_Opc_Propina As Boolean, ByVal Original_Opc_Cajon As Boolean, ByVal Original_Opc_TransferenciaPago As Boolean, ByVal Original_Opc_RepetirTicket As Boolean, ByVal Original_Opc_Caja As Boolean, ByVal Original_Opc_Personal As Boolean, ByVal Original_Opc_AbonoTicket As Boolean, ByVal Original_Opc_Utilidades As Boolean, ByVal Original_Opc_Precio As Boolean, ByVal Original_Opc_Comprobante As Boolean, ByVal Original_Opc_DividirFactura As Boolean, ByVal Original_Opc_Regalo As Boolean, ByVal Original_Opc_SepararFacturas As Boolean, ByVal Original_Opc_Recargo As Boolean, ByVal Original_Opc_AbonoPorLinea As Boolean, ByVal Original_Opc_AnularLineaCocina As Boolean, ByVal Original_Opc_ModificarPrecio As Boolean, ByVal Original_Supervisor As Boolean, ByVal Original_Opc_Reservas As Boolean, ByVal Original_Opc_VerBorrarCaja As Boolean, ByVal Original_Opc_Informes As Boolean, ByVal Original_Opc_ConsultaDocumentos As Boolean, ByVal Original_Opc_ApuntesCaja As Boolean, ByVal Original_Opc_Cierres As Boolean, ByVal Original_Opc_Arqueo As Boolean, ByVal Original_Opc_ImpArqueoCiego As Boolean, ByVal Original_Opc_ImpArqueoGeneral As Boolean, ByVal Original_Opc_ImpArqueoSimple As Boolean, ByVal Original_Opc_ImpArqueoUnaSolaVez As Boolean, ByVal Original_Opc_CerrarTurno As Boolean, ByVal Original_Opc_CerrarDia As Boolean, ByVal Original_Opc_ConfInformesAut As Boolean, ByVal Original_Opc_LiquidacionCamareros As Boolean, ByVal Original_Opc_ConceptosCaja As Boolean, ByVal Original_Opc_Deposito As Boolean, ByVal Original_Opc_CajonEnCaja As Boolean, ByVal Original_Opc_AnularApunte As Boolean, ByVal Original_Opc_NoBorrar_SiComprobante As Boolean, ByVal Original_Opc_Fra_Rectificativas As Boolean, ByVal Original_Empleado_Vendedor As Boolean, ByVal Original_Supervisor_CP As Boolean, ByVal Original_Observaciones As String, ByVal Original_Handy_Modif_Precio As Boolean, ByVal Original_Handy_Unidades_Negativas As Boolean, ByVal Original_Handy_Anular_Linea_Envio_Cocina As Boolean, ByVal Original_Handy_Anular_Linea As Boolean, ByVal Original_Handy_Traspaso_Mesas As Boolean, ByVal Original_Handy_Invitacion As Boolean, ByVal Original_Handy_Anular_Linea_Comprobante As Boolean, ByVal Original_Handy_Emitir_Ticket As Boolean, ByVal Original_Handy_Emitir_Comprobante As Boolean, ByVal Original_Opc_ConsultaSaldo As Boolean, ByVal Original_Opc_CargaTarjeta As Boolean, ByVal Original_Opc_Encargos As Boolean, ByVal Original_Activar_passWord_Presencia As Boolean, ByVal Original_Acceso_Informes As Boolean, ByVal Original_Opc_UtilidadExterna As Boolean, ByVal Original_Opc_EnvioSMS As Boolean, ByVal Original_Opc_Cierres_Centralizados As Boolean, ByVal Original_Opc_BorradorConsumiciones As Boolean, ByVal Original_Opc_BorradorGuardarropa As Boolean, ByVal Original_Opc_InformesAutomaticos As Boolean, ByVal Original_Opc_Planning As Boolean, ByVal Original_Opc_Rtf_FichasTecnicas As Boolean, ByVal Original_Handy_P1_P5 As Boolean, ByVal Original_Handy_SepararComanda As Boolean, ByVal Original_Opc_ModifArqueoUnaVez As Boolean, ByVal Original_Opc_ChequeRegalo As Boolean, ByVal Original_Opc_ReservasTyC As Boolean, ByVal Original_Opc_Arreglos As Boolean, ByVal Original_Opc_UtilidadesCajonAut As Boolean, ByVal Original_Opc_ResumenSaldos As Boolean, ByVal Original_Opc_DesconexionHandys As Boolean, ByVal Original_Opc_VariarUniEnviadasCocina As Boolean, ByVal Original_Handy_VariarUniEnviadasCocina As Boolean, ByVal Original_Opc_VariarUniComprobante As Boolean, ByVal Original_Handy_VariarUniComprobante As Boolean, ByVal Original_Opc_AnularLineaComandaAparcada As Boolean, ByVal Original_Handy_AnularLineaComandaAparcada As Boolean, ByVal Original_Opc_VariarPrecioComprobante As Boolean, ByVal Original_Handy_VariarPrecioComprobante As Boolean, ByVal Original_Impresora_Cajon As Decimal, ByVal Original_Permiso_Para_Modificar_CP As Boolean, ByVal Original_Opc_Anular_SubLineaEnviadaCocina As Boolean, ByVal Original_Handy_Anular_SubLineaEnviadaCocina As Boolean, ByVal Original_Opc_Anular_SubLineaComandaAparcada As Boolean, ByVal Original_Handy_Anular_SubLineaComandaAparcada As Boolean, ByVal Original_Opc_Anular_SubLineaEmisionComprobante As Boolean, ByVal Original_Handy_Anular_SubLineaEmisionComprobante As Boolean, ByVal Original_SeguridadCajonAutomatico As Integer, ByVal Original_SeguridadSMARTtill As Integer, ByVal Original_Opc_ReabrirTurnos As Boolean, ByVal Original_Opc_ModificarClientes As Boolean, ByVal Original_Opc_EstadisticaVentas As Boolean, ByVal Original_TipoJornada_CP As Decimal, ByVal Original_Horas_LunesCP As Decimal, ByVal Original_HorasPactadas_LuneasCP As Decimal, ByVal Original_Horas_MartesCP As Decimal, ByVal Original_HorasPactadas_MartesCP As Decimal, ByVal Original_Horas_MiercolesCP As Decimal, ByVal Original_HorasPactadas_MiercolesCP As Decimal, ByVal Original_Horas_JuevesCP As Decimal, ByVal Original_HorasPactadas_JuevesCP As Decimal, ByVal Original_Horas_ViernesCP As Decimal, ByVal Original_HorasPactadas_ViernesCP As Decimal, ByVal Original_Horas_SabadoCP As Decimal, ByVal Original_HorasPactadas_SabadoCP As Decimal, ByVal Original_Horas_DomingoCP As Decimal, ByVal Original_HorasPactadas_DomingoCP As Decimal, ByVal Original_TotalHoras As Decimal, ByVal Original_TotalHorasParciales As Decimal, ByVal Original_RestriccCambioFechaInf As Boolean, ByVal Original_NuevosPermisos As String, ByVal Original_PerfilInformes As Decimal, ByVal Original_SoloInformesDelPerfil As Boolean, ByVal Original_SoloAccesoInformesBackOfficeWeb As Boolean, ByVal Original_Inicio_Cta_IBAN As String, ByVal Original_Cuenta_Corriente As String, ByVal Original_BIC As String, ByVal Original_Nombre_ListadosControlPresencia As String, ByVal Original_CodigoEmpleado_Timenet As String, ByVal Original_Nexus_StaffId As Integer, ByVal Original_Nexus_StaffName As String, ByVal Original_Nexus_StaffReviewsURL As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(0).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Nombre,Object)
            If (Me.Adapter.UpdateCommand.Parameters(1).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Direccion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(2).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Codigo_Postal,Object)
            If (Me.Adapter.UpdateCommand.Parameters(3).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Poblacion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(4).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Nif,Object)
            If (Me.Adapter.UpdateCommand.Parameters(5).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Tel_Fijo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(6).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Tel_Movil,Object)
            If (Me.Adapter.UpdateCommand.Parameters(7).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(E_Mail,Object)
            If (Me.Adapter.UpdateCommand.Parameters(8).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tipo_Comision,Object)
            If (Me.Adapter.UpdateCommand.Parameters(9).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Tipo_Empleado,Object)
            If (Me.Adapter.UpdateCommand.Parameters(10).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PassWord,Object)
            If (Me.Adapter.UpdateCommand.Parameters(11).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Activar_PassWord,Object)
            If (Me.Adapter.UpdateCommand.Parameters(12).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Con_Presencia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(13).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Zurdo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(14).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Codigo_Pulsera,Object)
            If (Me.Adapter.UpdateCommand.Parameters(15).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Ruta_Grafico,Object)
            If (Me.Adapter.UpdateCommand.Parameters(16).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Nombre_Abrev1,Object)
            If (Me.Adapter.UpdateCommand.Parameters(17).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Nombre_Abrev2,Object)
            If (Me.Adapter.UpdateCommand.Parameters(18).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Opc_AnularLinea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(19).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Opc_DtoLinea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(20).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Opc_Cobros,Object)
            If (Me.Adapter.UpdateCommand.Parameters(21).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Opc_OtrasOpciones,Object)
            If (Me.Adapter.UpdateCommand.Parameters(22).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Opc_TicketsFactura,Object)
            If (Me.Adapter.UpdateCommand.Parameters(23).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Opc_TraspasoMesas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(24).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Opc_BorrarTicket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(25).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Opc_Invitacion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(26).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Opc_Dto,Object)
            If (Me.Adapter.UpdateCommand.Parameters(27).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Opc_Propina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(28).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Opc_Cajon,Object)
            If (Me.Adapter.UpdateCommand.Parameters(29).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Opc_TransferenciaPago,Object)
            If (Me.Adapter.UpdateCommand.Parameters(30).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Opc_RepetirTicket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(31).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Opc_Caja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(32).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Opc_Personal,Object)
            If (Me.Adapter.UpdateCommand.Parameters(33).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Opc_AbonoTicket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(34).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Opc_Utilidades,Object)
            If (Me.Adapter.UpdateCommand.Parameters(35).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Opc_Precio,Object)
            If (Me.Adapter.UpdateCommand.Parameters(36).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Opc_Comprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(37).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Opc_DividirFactura,Object)
            If (Me.Adapter.UpdateCommand.Parameters(38).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Opc_Regalo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(39).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Opc_SepararFacturas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(40).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Opc_Recargo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(41).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Opc_AbonoPorLinea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(42).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Opc_AnularLineaCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(43).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Opc_ModificarPrecio,Object)
            If (Me.Adapter.UpdateCommand.Parameters(44).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Supervisor,Object)
            If (Me.Adapter.UpdateCommand.Parameters(45).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Opc_Reservas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(46).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Opc_VerBorrarCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(47).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Opc_Informes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(48).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Opc_ConsultaDocumentos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(49).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Opc_ApuntesCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(50).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Opc_Cierres,Object)
            If (Me.Adapter.UpdateCommand.Parameters(51).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Opc_Arqueo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(52).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Opc_ImpArqueoCiego,Object)
            If (Me.Adapter.UpdateCommand.Parameters(53).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Opc_ImpArqueoGeneral,Object)
            If (Me.Adapter.UpdateCommand.Parameters(54).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Opc_ImpArqueoSimple,Object)
            If (Me.Adapter.UpdateCommand.Parameters(55).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Opc_ImpArqueoUnaSolaVez,Object)
            If (Me.Adapter.UpdateCommand.Parameters(56).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Opc_CerrarTurno,Object)
            If (Me.Adapter.UpdateCommand.Parameters(57).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Opc_CerrarDia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(58).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Opc_ConfInformesAut,Object)
            If (Me.Adapter.UpdateCommand.Parameters(59).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Opc_LiquidacionCamareros,Object)
            If (Me.Adapter.UpdateCommand.Parameters(60).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Opc_ConceptosCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(61).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Opc_Deposito,Object)
            If (Me.Adapter.UpdateCommand.Parameters(62).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Opc_CajonEnCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(63).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Opc_AnularApunte,Object)
            If (Me.Adapter.UpdateCommand.Parameters(64).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Opc_NoBorrar_SiComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(65).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Opc_Fra_Rectificativas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(66).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Empleado_Vendedor,Object)
            If (Me.Adapter.UpdateCommand.Parameters(67).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Supervisor_CP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(68).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Observaciones,Object)
            If (Me.Adapter.UpdateCommand.Parameters(69).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Handy_Modif_Precio,Object)
            If (Me.Adapter.UpdateCommand.Parameters(70).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Handy_Unidades_Negativas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(71).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Handy_Anular_Linea_Envio_Cocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(72).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Handy_Anular_Linea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(73).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Handy_Traspaso_Mesas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(74).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Handy_Invitacion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(75).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Handy_Anular_Linea_Comprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(76).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Handy_Emitir_Ticket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(77).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Handy_Emitir_Comprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(78).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Opc_ConsultaSaldo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(79).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Opc_CargaTarjeta,Object)
            If (Me.Adapter.UpdateCommand.Parameters(80).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Opc_Encargos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(81).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Activar_passWord_Presencia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(82).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Acceso_Informes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(83).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Opc_UtilidadExterna,Object)
            If (Me.Adapter.UpdateCommand.Parameters(84).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Opc_EnvioSMS,Object)
            If (Me.Adapter.UpdateCommand.Parameters(85).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Opc_Cierres_Centralizados,Object)
            If (Me.Adapter.UpdateCommand.Parameters(86).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Opc_BorradorConsumiciones,Object)
            If (Me.Adapter.UpdateCommand.Parameters(87).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Opc_BorradorGuardarropa,Object)
            If (Me.Adapter.UpdateCommand.Parameters(88).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Opc_InformesAutomaticos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(89).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Opc_Planning,Object)
            If (Me.Adapter.UpdateCommand.Parameters(90).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Opc_Rtf_FichasTecnicas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(91).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Handy_P1_P5,Object)
            If (Me.Adapter.UpdateCommand.Parameters(92).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Handy_SepararComanda,Object)
            If (Me.Adapter.UpdateCommand.Parameters(93).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Opc_ModifArqueoUnaVez,Object)
            If (Me.Adapter.UpdateCommand.Parameters(94).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Opc_ChequeRegalo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(95).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Opc_ReservasTyC,Object)
            If (Me.Adapter.UpdateCommand.Parameters(96).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Opc_Arreglos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(97).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Opc_UtilidadesCajonAut,Object)
            If (Me.Adapter.UpdateCommand.Parameters(98).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Opc_ResumenSaldos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(99).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Opc_DesconexionHandys,Object)
            If (Me.Adapter.UpdateCommand.Parameters(100).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Opc_VariarUniEnviadasCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(101).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Handy_VariarUniEnviadasCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(102).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Opc_VariarUniComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(103).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Handy_VariarUniComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(104).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Opc_AnularLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(105).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Handy_AnularLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(106).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Opc_VariarPrecioComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(107).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Handy_VariarPrecioComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(108).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Impresora_Cajon,Object)
            If (Me.Adapter.UpdateCommand.Parameters(109).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Permiso_Para_Modificar_CP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(110).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Opc_Anular_SubLineaEnviadaCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(111).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Handy_Anular_SubLineaEnviadaCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(112).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Opc_Anular_SubLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(113).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Handy_Anular_SubLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(114).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Opc_Anular_SubLineaEmisionComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(115).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Handy_Anular_SubLineaEmisionComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(116).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(SeguridadCajonAutomatico,Object)
            If (Me.Adapter.UpdateCommand.Parameters(117).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(SeguridadSMARTtill,Object)
            If (Me.Adapter.UpdateCommand.Parameters(118).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Opc_ReabrirTurnos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(119).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Opc_ModificarClientes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(120).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Opc_EstadisticaVentas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(121).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(TipoJornada_CP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(122).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Horas_LunesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(123).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(HorasPactadas_LuneasCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(124).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Horas_MartesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(125).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(HorasPactadas_MartesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(126).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Horas_MiercolesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(127).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(HorasPactadas_MiercolesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(128).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Horas_JuevesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(129).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(HorasPactadas_JuevesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(130).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Horas_ViernesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(131).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(HorasPactadas_ViernesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(132).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Horas_SabadoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(133).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(HorasPactadas_SabadoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(134).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Horas_DomingoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(135).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(HorasPactadas_DomingoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(136).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(TotalHoras,Object)
            If (Me.Adapter.UpdateCommand.Parameters(137).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(TotalHorasParciales,Object)
            If (Me.Adapter.UpdateCommand.Parameters(138).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(RestriccCambioFechaInf,Object)
            If (Me.Adapter.UpdateCommand.Parameters(139).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(NuevosPermisos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(140).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(PerfilInformes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(141).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(SoloInformesDelPerfil,Object)
            If (Me.Adapter.UpdateCommand.Parameters(142).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(SoloAccesoInformesBackOfficeWeb,Object)
            If (Me.Adapter.UpdateCommand.Parameters(143).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Inicio_Cta_IBAN,Object)
            If (Me.Adapter.UpdateCommand.Parameters(144).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Cuenta_Corriente,Object)
            If (Me.Adapter.UpdateCommand.Parameters(145).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(BIC,Object)
            If (Me.Adapter.UpdateCommand.Parameters(146).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Nombre_ListadosControlPresencia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(147).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(CodigoEmpleado_Timenet,Object)
            If (Me.Adapter.UpdateCommand.Parameters(148).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Nexus_StaffId,Object)
            If (Me.Adapter.UpdateCommand.Parameters(149).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Nexus_StaffName,Object)
            If (Me.Adapter.UpdateCommand.Parameters(150).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Nexus_StaffReviewsURL,Object)
            If (Me.Adapter.UpdateCommand.Parameters(151).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Codigo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(152).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Nombre,Object)
            If (Me.Adapter.UpdateCommand.Parameters(153).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Direccion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(154).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Codigo_Postal,Object)
            If (Me.Adapter.UpdateCommand.Parameters(155).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Poblacion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(156).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Nif,Object)
            If (Me.Adapter.UpdateCommand.Parameters(157).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Tel_Fijo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(158).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Tel_Movil,Object)
            If (Me.Adapter.UpdateCommand.Parameters(159).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_E_Mail,Object)
            If (Me.Adapter.UpdateCommand.Parameters(160).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Tipo_Comision,Object)
            If (Me.Adapter.UpdateCommand.Parameters(161).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Tipo_Empleado,Object)
            If (Me.Adapter.UpdateCommand.Parameters(162).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_PassWord,Object)
            If (Me.Adapter.UpdateCommand.Parameters(163).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Activar_PassWord,Object)
            If (Me.Adapter.UpdateCommand.Parameters(164).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Con_Presencia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(165).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Zurdo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(166).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Codigo_Pulsera,Object)
            If (Me.Adapter.UpdateCommand.Parameters(167).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Ruta_Grafico,Object)
            If (Me.Adapter.UpdateCommand.Parameters(168).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Nombre_Abrev1,Object)
            If (Me.Adapter.UpdateCommand.Parameters(169).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Nombre_Abrev2,Object)
            If (Me.Adapter.UpdateCommand.Parameters(170).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Opc_AnularLinea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(171).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Opc_DtoLinea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(172).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Opc_Cobros,Object)
            If (Me.Adapter.UpdateCommand.Parameters(173).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Opc_OtrasOpciones,Object)
            If (Me.Adapter.UpdateCommand.Parameters(174).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Opc_TicketsFactura,Object)
            If (Me.Adapter.UpdateCommand.Parameters(175).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Opc_TraspasoMesas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(176).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Opc_BorrarTicket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(177).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Opc_Invitacion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(178).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Opc_Dto,Object)
            If (Me.Adapter.UpdateCommand.Parameters(179).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Opc_Propina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(180).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Opc_Cajon,Object)
            If (Me.Adapter.UpdateCommand.Parameters(181).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Opc_TransferenciaPago,Object)
            If (Me.Adapter.UpdateCommand.Parameters(182).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_Opc_RepetirTicket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(183).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Opc_Caja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(184).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Opc_Personal,Object)
            If (Me.Adapter.UpdateCommand.Parameters(185).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Opc_AbonoTicket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(186).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Opc_Utilidades,Object)
            If (Me.Adapter.UpdateCommand.Parameters(187).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Opc_Precio,Object)
            If (Me.Adapter.UpdateCommand.Parameters(188).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Opc_Comprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(189).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Opc_DividirFactura,Object)
            If (Me.Adapter.UpdateCommand.Parameters(190).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Opc_Regalo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(191).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Opc_SepararFacturas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(192).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_Opc_Recargo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(193).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Opc_AbonoPorLinea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(194).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Opc_AnularLineaCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(195).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Opc_ModificarPrecio,Object)
            If (Me.Adapter.UpdateCommand.Parameters(196).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Supervisor,Object)
            If (Me.Adapter.UpdateCommand.Parameters(197).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Opc_Reservas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(198).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Opc_VerBorrarCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(199).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Opc_Informes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(200).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Opc_ConsultaDocumentos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(201).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Opc_ApuntesCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(202).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Opc_Cierres,Object)
            If (Me.Adapter.UpdateCommand.Parameters(203).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Opc_Arqueo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(204).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Opc_ImpArqueoCiego,Object)
            If (Me.Adapter.UpdateCommand.Parameters(205).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Opc_ImpArqueoGeneral,Object)
            If (Me.Adapter.UpdateCommand.Parameters(206).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Opc_ImpArqueoSimple,Object)
            If (Me.Adapter.UpdateCommand.Parameters(207).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Opc_ImpArqueoUnaSolaVez,Object)
            If (Me.Adapter.UpdateCommand.Parameters(208).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Opc_CerrarTurno,Object)
            If (Me.Adapter.UpdateCommand.Parameters(209).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Opc_CerrarDia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(210).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Opc_ConfInformesAut,Object)
            If (Me.Adapter.UpdateCommand.Parameters(211).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Opc_LiquidacionCamareros,Object)
            If (Me.Adapter.UpdateCommand.Parameters(212).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Opc_ConceptosCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(213).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Opc_Deposito,Object)
            If (Me.Adapter.UpdateCommand.Parameters(214).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Opc_CajonEnCaja,Object)
            If (Me.Adapter.UpdateCommand.Parameters(215).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Opc_AnularApunte,Object)
            If (Me.Adapter.UpdateCommand.Parameters(216).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Opc_NoBorrar_SiComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(217).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Opc_Fra_Rectificativas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(218).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Empleado_Vendedor,Object)
            If (Me.Adapter.UpdateCommand.Parameters(219).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Supervisor_CP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(220).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Observaciones,Object)
            If (Me.Adapter.UpdateCommand.Parameters(221).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Handy_Modif_Precio,Object)
            If (Me.Adapter.UpdateCommand.Parameters(222).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Handy_Unidades_Negativas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(223).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Handy_Anular_Linea_Envio_Cocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(224).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Handy_Anular_Linea,Object)
            If (Me.Adapter.UpdateCommand.Parameters(225).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Handy_Traspaso_Mesas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(226).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Handy_Invitacion,Object)
            If (Me.Adapter.UpdateCommand.Parameters(227).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Handy_Anular_Linea_Comprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(228).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Handy_Emitir_Ticket,Object)
            If (Me.Adapter.UpdateCommand.Parameters(229).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Handy_Emitir_Comprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(230).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Opc_ConsultaSaldo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(231).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Opc_CargaTarjeta,Object)
            If (Me.Adapter.UpdateCommand.Parameters(232).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Opc_Encargos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(233).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Activar_passWord_Presencia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(234).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_Acceso_Informes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(235).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Opc_UtilidadExterna,Object)
            If (Me.Adapter.UpdateCommand.Parameters(236).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_Opc_EnvioSMS,Object)
            If (Me.Adapter.UpdateCommand.Parameters(237).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_Opc_Cierres_Centralizados,Object)
            If (Me.Adapter.UpdateCommand.Parameters(238).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Opc_BorradorConsumiciones,Object)
            If (Me.Adapter.UpdateCommand.Parameters(239).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Opc_BorradorGuardarropa,Object)
            If (Me.Adapter.UpdateCommand.Parameters(240).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Opc_InformesAutomaticos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(241).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_Opc_Planning,Object)
            If (Me.Adapter.UpdateCommand.Parameters(242).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_Opc_Rtf_FichasTecnicas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(243).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Handy_P1_P5,Object)
            If (Me.Adapter.UpdateCommand.Parameters(244).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Handy_SepararComanda,Object)
            If (Me.Adapter.UpdateCommand.Parameters(245).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_Opc_ModifArqueoUnaVez,Object)
            If (Me.Adapter.UpdateCommand.Parameters(246).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Opc_ChequeRegalo,Object)
            If (Me.Adapter.UpdateCommand.Parameters(247).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_Opc_ReservasTyC,Object)
            If (Me.Adapter.UpdateCommand.Parameters(248).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_Opc_Arreglos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(249).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_Opc_UtilidadesCajonAut,Object)
            If (Me.Adapter.UpdateCommand.Parameters(250).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_Opc_ResumenSaldos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(251).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_Opc_DesconexionHandys,Object)
            If (Me.Adapter.UpdateCommand.Parameters(252).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_Opc_VariarUniEnviadasCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(253).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_Handy_VariarUniEnviadasCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(254).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_Opc_VariarUniComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(255).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_Handy_VariarUniComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(256).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_Opc_AnularLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(257).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_Handy_AnularLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(258).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_Opc_VariarPrecioComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(259).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_Handy_VariarPrecioComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(260).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_Impresora_Cajon,Object)
            If (Me.Adapter.UpdateCommand.Parameters(261).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_Permiso_Para_Modificar_CP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(262).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_Opc_Anular_SubLineaEnviadaCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(263).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_Handy_Anular_SubLineaEnviadaCocina,Object)
            If (Me.Adapter.UpdateCommand.Parameters(264).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_Opc_Anular_SubLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(265).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_Handy_Anular_SubLineaComandaAparcada,Object)
            If (Me.Adapter.UpdateCommand.Parameters(266).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_Opc_Anular_SubLineaEmisionComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(267).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_Handy_Anular_SubLineaEmisionComprobante,Object)
            If (Me.Adapter.UpdateCommand.Parameters(268).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_SeguridadCajonAutomatico,Object)
            If (Me.Adapter.UpdateCommand.Parameters(269).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_SeguridadSMARTtill,Object)
            If (Me.Adapter.UpdateCommand.Parameters(270).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_Opc_ReabrirTurnos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(271).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_Opc_ModificarClientes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(272).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_Opc_EstadisticaVentas,Object)
            If (Me.Adapter.UpdateCommand.Parameters(273).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_TipoJornada_CP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(274).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_Horas_LunesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(275).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_HorasPactadas_LuneasCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(276).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_Horas_MartesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(277).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_HorasPactadas_MartesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(278).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_Horas_MiercolesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(279).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_HorasPactadas_MiercolesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(280).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_Horas_JuevesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(281).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_HorasPactadas_JuevesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(282).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_Horas_ViernesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(283).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_HorasPactadas_ViernesCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(284).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_Horas_SabadoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(285).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(285).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_HorasPactadas_SabadoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(286).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_Horas_DomingoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(287).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(287).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_HorasPactadas_DomingoCP,Object)
            If (Me.Adapter.UpdateCommand.Parameters(288).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_TotalHoras,Object)
            If (Me.Adapter.UpdateCommand.Parameters(289).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_TotalHorasParciales,Object)
            If (Me.Adapter.UpdateCommand.Parameters(290).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_RestriccCambioFechaInf,Object)
            If (Me.Adapter.UpdateCommand.Parameters(291).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_NuevosPermisos,Object)
            If (Me.Adapter.UpdateCommand.Parameters(292).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_PerfilInformes,Object)
            If (Me.Adapter.UpdateCommand.Parameters(293).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(293).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_SoloInformesDelPerfil,Object)
            If (Me.Adapter.UpdateCommand.Parameters(294).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_SoloAccesoInformesBackOfficeWeb,Object)
            If (Me.Adapter.UpdateCommand.Parameters(295).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(295).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_Inicio_Cta_IBAN,Object)
            If (Me.Adapter.UpdateCommand.Parameters(296).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_Cuenta_Corriente,Object)
            If (Me.Adapter.UpdateCommand.Parameters(297).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(297).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_BIC,Object)
            If (Me.Adapter.UpdateCommand.Parameters(298).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_Nombre_ListadosControlPresencia,Object)
            If (Me.Adapter.UpdateCommand.Parameters(299).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(299).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_CodigoEmpleado_Timenet,Object)
            If (Me.Adapter.UpdateCommand.Parameters(300).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_Nexus_StaffId,Object)
            If (Me.Adapter.UpdateCommand.Parameters(301).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(301).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_Nexus_StaffName,Object)
            If (Me.Adapter.UpdateCommand.Parameters(302).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_Nexus_StaffReviewsURL,Object)
            If (Me.Adapter.UpdateCommand.Parameters(303).Value Is Nothing) Then Me.Adapter.UpdateCommand.Parameters(303).Value = Global.System.DBNull.Value
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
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

        Public Overloads Overridable Function Fill(ByVal dataTable As DsCamareros.CamarerosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function GetData() As DsCamareros.CamarerosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsCamareros.CamarerosDataTable = New DsCamareros.CamarerosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As DsCamareros.CamarerosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As DsCamareros) As Integer
            Return Me.Adapter.Update(dataSet, "Camareros")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace

