' Manages the employee (Camareros) record: it links a header table and up to two line tables to
' the zMantenimiento base, fills defaults for a new employee from the gEmpresa and
' AppConfiguration flags, and copies one employee's permissions onto another stored employee. The
' typed EmployeeRow is set through EnlaceTipadoCabecera and is what CopyOptionsAndSave and
' IsOptionEnabled read, so both need a header row to be linked first. The shared helpers query the
' Camareros table directly through LeerEmpleados, with no instance state. CalculateScheduledHours
' reads a row's weekday hour columns by building the column name from a date.
Imports CapaUtil

Partial Public Class EmployeeMaintenance
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' Typed view of the current header row. It stays Nothing until the base calls
    ''' EnlaceTipadoCabecera, and every instance member that reads it depends on that call having
    ''' happened.
    ''' </summary>
    Public EmployeeRow As CapaDatos.DsCamareros.CamarerosRow

    ''' <summary>
    ''' Line tables: 1 report access, 2 presence-control extras. Each flag links its table.
    ''' </summary>
    Public Sub New(ByVal ConAccesoInformes As Boolean, ByVal ConExtrasControlPresencia As Boolean)
        ' The header table is linked before either line table. Line tables 1 and 2 are linked only
        ' when their flag is True, so an instance built with (False, False) carries only the
        ' header, as CopyOptionsAndSave uses it.
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsCamareros.CamarerosDataTable)
        If ConAccesoInformes Then EnlaceLineas(1, New CapaDatos.DsCamareros.Camareros_AccesoInformesDataTable)
        If ConExtrasControlPresencia Then EnlaceLineas(2, New CapaDatos.DsCamareros.Camareros_ExtrasControlPresenciaDataTable)
    End Sub

    ''' <summary>
    ''' Stores the untyped row as the typed CamarerosRow. The assignment is a narrowing conversion,
    ''' so a row that is not a CamarerosRow raises InvalidCastException here.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        EmployeeRow = dr
    End Sub

#Region "Métodos Overrides"

    ''' <summary>
    ''' Fills a new header row in a fixed order. Unconditional defaults come first, then the feature
    ''' groups are cleared when their gEmpresa or AppConfiguration option is off, then the
    ''' Opc_HosteleriaTPV block overwrites many of the same columns. Because that block runs last,
    ''' it wins. For example, with Opc_Planning on and Opc_HosteleriaTPV on, the planning group
    ''' leaves Opc_Planning alone, but it still ends up False. A column that no branch touches keeps
    ''' whatever default the row already had.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef dr As DataRow)
        ' CodigoEmpleado_Timenet is blanked only when Opc_BackOfficeWeb is off; otherwise it is
        ' left as the row gave it.
        If Not gEmpresa.Opc_BackOfficeWeb Then
            dr("CodigoEmpleado_Timenet") = ""
        End If

        dr("NuevosPermisos") = gEmpresa.NuevosPermisos
        ' Every new employee starts with the same password string, whatever the company options.
        dr("PassWord") = "0000"
        dr("SeguridadCajonAutomatico") = 0
        dr("SeguridadSMARTtill") = 0

        ' TipoJornada_CP starts at 1 here. The Opc_HosteleriaTPV block sets the same value again,
        ' so both paths agree.
        dr("TipoJornada_CP") = 1
        dr("Opc_Rtf_FichasTecnicas") = False

        dr("Empleado_Vendedor") = True

        'Grupo planning
        If Not gEmpresa.Opc_Planning Then
            dr("Opc_Planning") = False
        End If
        'Grupo reservas
        If Not AppConfiguration.IsPackageFeatureEnabled() Then
            dr("Opc_ReservasTyC") = False
            dr("Opc_Arreglos") = False
        End If

        'Grupo formularios handy
        If Not gEmpresa.Opc_gIntermedios Then
            dr("Opc_TraspasoMesas") = False
            dr("Opc_Invitacion") = False
            dr("Opc_Personal") = False
            dr("Opc_DividirFactura") = False
            dr("Opc_SepararFacturas") = False
            dr("Opc_AnularLineaCocina") = False
            dr("Opc_Anular_SubLineaEnviadaCocina") = False
            dr("Opc_VariarUniEnviadasCocina") = False
            dr("Handy_Modif_Precio") = False
            dr("Handy_Unidades_Negativas") = False
            dr("Handy_Anular_Linea_Envio_Cocina") = False
            dr("Handy_VariarUniEnviadasCocina") = False
            dr("Handy_Anular_Linea") = False
            dr("Handy_Traspaso_Mesas") = False
            dr("Handy_Invitacion") = False
            dr("Handy_Anular_Linea_Comprobante") = False
            dr("Handy_AnularLineaComandaAparcada") = False
            dr("Handy_VariarUniComprobante") = False
            dr("Handy_VariarPrecioComprobante") = False
            dr("Handy_Emitir_Ticket") = False
            dr("Handy_Emitir_Comprobante") = False
            dr("Handy_P1_P5") = False
            dr("Handy_SepararComanda") = False
            dr("Opc_ResumenSaldos") = False
            dr("Opc_DesconexionHandys") = False
            dr("Handy_Anular_SubLineaComandaAparcada") = False
            dr("Handy_Anular_SubLineaEmisionComprobante") = False
            dr("Handy_Anular_SubLineaEnviadaCocina") = False
        End If

        'Grupo formualrio Facturación
        If Not gEmpresa.Opc_Facturacion Then
            dr("Opc_Propina") = False
            dr("Opc_Recargo") = False
            dr("Opc_Reservas") = False
            dr("Opc_Fra_Rectificativas") = False
        End If
        'Grupo proximamente
        If Not gEmpresa.Opc_BorradoresWeb Then
            dr("Opc_BorradorConsumiciones") = False
            dr("Opc_BorradorGuardarropa") = False
        End If
        If Not gEmpresa.Opc_Encargos Then
            dr("Opc_Encargos") = False
        End If

        ' Gift cheques are cleared only when all three features are off. If any one of reception,
        ' planning or the package feature is on, this branch leaves Opc_ChequeRegalo untouched,
        ' although the Opc_HosteleriaTPV block below can still clear it.
        If Not gEmpresa.Opc_Recepcion AndAlso Not gEmpresa.Opc_Planning AndAlso Not AppConfiguration.IsPackageFeatureEnabled() Then
            dr("Opc_ChequeRegalo") = False
        End If

        ''Grupo horas a la semana
        dr("Horas_LunesCP") = 0
        ' Both weekly hour groups and their totals start at zero for every new employee.
        ' CalculateScheduledHours later reads these columns, so a new record returns 0/0 rather
        ' than failing.
        dr("Horas_MartesCP") = 0
        dr("Horas_MiercolesCP") = 0
        dr("Horas_JuevesCP") = 0
        dr("Horas_ViernesCP") = 0
        dr("Horas_SabadoCP") = 0
        dr("Horas_DomingoCP") = 0
        dr("TotalHoras") = 0
        'Grupo horas pactadas
        dr("HorasPactadas_LuneasCP") = 0
        dr("HorasPactadas_MartesCP") = 0
        dr("HorasPactadas_MiercolesCP") = 0
        dr("HorasPactadas_JuevesCP") = 0
        dr("HorasPactadas_ViernesCP") = 0
        dr("HorasPactadas_SabadoCP") = 0
        dr("HorasPactadas_DomingoCP") = 0
        dr("TotalHorasParciales") = 0

        ' This block repeats most of the earlier clearings and adds banking, abbreviated-name,
        ' presence-control and report fields. It is the final word on these columns.
        ' Acceso_Informes is the only flag here that it sets to True.
        If gEmpresa.Opc_HosteleriaTPV Then
            dr("Tipo_Comision") = 0
            dr("Empleado_Vendedor") = True
            dr("Tipo_Empleado") = 1
            dr("Impresora_Cajon") = 0
            dr("Inicio_Cta_IBAN") = ""
            dr("Cuenta_Corriente") = ""
            dr("BIC") = ""
            dr("Nombre_Abrev1") = ""
            dr("Nombre_Abrev2") = ""
            dr("Opc_UtilidadExterna") = False
            dr("Opc_Regalo") = False
            dr("Opc_CargaTarjeta") = False
            dr("Opc_UtilidadesCajonAut") = False
            dr("Opc_ConsultaSaldo") = False
            dr("Opc_Personal") = False
            dr("Opc_DividirFactura") = False
            dr("Opc_SepararFacturas") = False
            dr("Opc_ResumenSaldos") = False
            dr("Opc_DesconexionHandys") = False
            dr("Opc_Reservas") = False
            dr("Opc_Recargo") = False
            dr("Opc_Propina") = False
            dr("Opc_ChequeRegalo") = False
            dr("Opc_Planning") = False
            dr("Opc_ReservasTyC") = False
            dr("Opc_Arreglos") = False
            dr("Opc_Encargos") = False
            dr("Opc_Anular_SubLineaEnviadaCocina") = False
            dr("Opc_Anular_SubLineaEmisionComprobante") = False
            dr("Opc_Anular_SubLineaComandaAparcada") = False
            dr("Opc_EnvioSMS") = False
            dr("Opc_BorradorConsumiciones") = False
            dr("Opc_LiquidacionCamareros") = False
            dr("Opc_Cierres_Centralizados") = False
            dr("Opc_EstadisticaVentas") = False
            dr("Opc_BorradorGuardarropa") = False
            dr("Handy_Anular_Linea") = False
            dr("Handy_Anular_Linea_Comprobante") = False
            dr("Handy_AnularLineaComandaAparcada") = False
            dr("Handy_VariarUniComprobante") = False
            dr("Handy_Anular_Linea_Envio_Cocina") = False
            dr("Handy_VariarUniEnviadasCocina") = False
            dr("Handy_Emitir_Comprobante") = False
            dr("Handy_Emitir_Ticket") = False
            dr("Handy_Invitacion") = False
            dr("Handy_Modif_Precio") = False
            dr("Handy_Traspaso_Mesas") = False
            dr("Handy_Unidades_Negativas") = False
            dr("Handy_Anular_SubLineaComandaAparcada") = False
            dr("Handy_Anular_SubLineaEmisionComprobante") = False
            dr("Handy_Anular_SubLineaEnviadaCocina") = False
            dr("Handy_VariarPrecioComprobante") = False
            dr("Handy_P1_P5") = False
            dr("Handy_SepararComanda") = False
            dr("Nombre_ListadosControlPresencia") = ""
            dr("Con_Presencia") = False
            dr("Activar_passWord_Presencia") = False
            dr("Supervisor_CP") = False
            dr("Permiso_Para_Modificar_CP") = False
            dr("TipoJornada_CP") = 1
            dr("Horas_LunesCP") = 0
            dr("Horas_MartesCP") = 0
            dr("Horas_MiercolesCP") = 0
            dr("Horas_JuevesCP") = 0
            dr("Horas_ViernesCP") = 0
            dr("Horas_SabadoCP") = 0
            dr("Horas_DomingoCP") = 0
            dr("HorasPactadas_LuneasCP") = 0
            dr("HorasPactadas_MartesCP") = 0
            dr("HorasPactadas_MiercolesCP") = 0
            dr("HorasPactadas_JuevesCP") = 0
            dr("HorasPactadas_ViernesCP") = 0
            dr("HorasPactadas_SabadoCP") = 0
            dr("HorasPactadas_DomingoCP") = 0
            dr("PerfilInformes") = 0
            dr("SoloInformesDelPerfil") = False
            dr("SoloAccesoInformesBackOfficeWeb") = False
            dr("RestriccCambioFechaInf") = False
            dr("Acceso_Informes") = True
        End If

    End Sub

    ''' <summary>
    ''' Copies this instance's permission columns onto the stored employee codigo and saves that
    ''' employee. A second instance is used so that this record is never modified. Names, passwords,
    ''' hours and presence fields are not copied; only the listed Opc_, Handy_, Seguridad*,
    ''' Supervisor and NuevosPermisos columns are. Me.EmployeeRow must be set, and the typed getters
    ''' throw StrongTypingException if a copied source column is DBNull.
    ''' </summary>
    Public Function CopyOptionsAndSave(codigo As Decimal) As Boolean
        ' Built without line tables, so only the header row is read and saved.
        Dim _employee As EmployeeMaintenance = New EmployeeMaintenance(False, False)

        ' When codigo cannot be read, nothing is copied or saved and the method returns False.
        If _employee.Leer(codigo) Then
            _employee.EmployeeRow.Opc_AnularLinea = Me.EmployeeRow.Opc_AnularLinea
            _employee.EmployeeRow.Opc_DtoLinea = Me.EmployeeRow.Opc_DtoLinea
            _employee.EmployeeRow.Opc_Cobros = Me.EmployeeRow.Opc_Cobros
            _employee.EmployeeRow.Opc_OtrasOpciones = Me.EmployeeRow.Opc_OtrasOpciones
            _employee.EmployeeRow.Opc_TicketsFactura = Me.EmployeeRow.Opc_TicketsFactura
            _employee.EmployeeRow.Opc_TraspasoMesas = Me.EmployeeRow.Opc_TraspasoMesas
            _employee.EmployeeRow.Opc_BorrarTicket = Me.EmployeeRow.Opc_BorrarTicket
            _employee.EmployeeRow.Opc_Invitacion = Me.EmployeeRow.Opc_Invitacion
            _employee.EmployeeRow.Opc_Dto = Me.EmployeeRow.Opc_Dto
            _employee.EmployeeRow.Opc_Propina = Me.EmployeeRow.Opc_Propina
            _employee.EmployeeRow.Opc_Cajon = Me.EmployeeRow.Opc_Cajon
            _employee.EmployeeRow.Opc_TransferenciaPago = Me.EmployeeRow.Opc_TransferenciaPago
            _employee.EmployeeRow.Opc_RepetirTicket = Me.EmployeeRow.Opc_RepetirTicket
            _employee.EmployeeRow.Opc_Caja = Me.EmployeeRow.Opc_Caja
            _employee.EmployeeRow.Opc_Personal = Me.EmployeeRow.Opc_Personal
            _employee.EmployeeRow.Opc_AbonoTicket = Me.EmployeeRow.Opc_AbonoTicket
            _employee.EmployeeRow.Opc_Utilidades = Me.EmployeeRow.Opc_Utilidades
            _employee.EmployeeRow.Opc_Precio = Me.EmployeeRow.Opc_Precio
            _employee.EmployeeRow.Opc_Comprobante = Me.EmployeeRow.Opc_Comprobante
            _employee.EmployeeRow.Opc_DividirFactura = Me.EmployeeRow.Opc_DividirFactura
            _employee.EmployeeRow.Opc_Regalo = Me.EmployeeRow.Opc_Regalo
            _employee.EmployeeRow.Opc_SepararFacturas = Me.EmployeeRow.Opc_SepararFacturas
            _employee.EmployeeRow.Opc_Recargo = Me.EmployeeRow.Opc_Recargo
            _employee.EmployeeRow.Opc_AbonoPorLinea = Me.EmployeeRow.Opc_AbonoPorLinea
            _employee.EmployeeRow.Opc_AnularLineaCocina = Me.EmployeeRow.Opc_AnularLineaCocina
            _employee.EmployeeRow.Opc_VariarUniEnviadasCocina = Me.EmployeeRow.Opc_VariarUniEnviadasCocina
            _employee.EmployeeRow.Opc_ModificarPrecio = Me.EmployeeRow.Opc_ModificarPrecio
            _employee.EmployeeRow.Supervisor = Me.EmployeeRow.Supervisor
            _employee.EmployeeRow.Opc_Reservas = Me.EmployeeRow.Opc_Reservas
            _employee.EmployeeRow.Opc_VerBorrarCaja = Me.EmployeeRow.Opc_VerBorrarCaja
            _employee.EmployeeRow.Opc_Informes = Me.EmployeeRow.Opc_Informes
            _employee.EmployeeRow.Opc_ConsultaDocumentos = Me.EmployeeRow.Opc_ConsultaDocumentos
            _employee.EmployeeRow.Opc_ApuntesCaja = Me.EmployeeRow.Opc_ApuntesCaja
            _employee.EmployeeRow.Opc_Cierres = Me.EmployeeRow.Opc_Cierres
            _employee.EmployeeRow.Opc_Arqueo = Me.EmployeeRow.Opc_Arqueo
            _employee.EmployeeRow.Opc_ImpArqueoCiego = Me.EmployeeRow.Opc_ImpArqueoCiego
            _employee.EmployeeRow.Opc_ImpArqueoGeneral = Me.EmployeeRow.Opc_ImpArqueoGeneral
            _employee.EmployeeRow.Opc_ImpArqueoSimple = Me.EmployeeRow.Opc_ImpArqueoSimple
            _employee.EmployeeRow.Opc_ImpArqueoUnaSolaVez = Me.EmployeeRow.Opc_ImpArqueoUnaSolaVez
            _employee.EmployeeRow.Opc_CerrarTurno = Me.EmployeeRow.Opc_CerrarTurno
            _employee.EmployeeRow.Opc_CerrarDia = Me.EmployeeRow.Opc_CerrarDia
            _employee.EmployeeRow.Opc_ConfInformesAut = Me.EmployeeRow.Opc_ConfInformesAut
            _employee.EmployeeRow.Opc_LiquidacionCamareros = Me.EmployeeRow.Opc_LiquidacionCamareros
            _employee.EmployeeRow.Opc_ConceptosCaja = Me.EmployeeRow.Opc_ConceptosCaja
            _employee.EmployeeRow.Opc_AnularApunte = Me.EmployeeRow.Opc_AnularApunte
            _employee.EmployeeRow.Opc_CajonEnCaja = Me.EmployeeRow.Opc_CajonEnCaja
            _employee.EmployeeRow.Opc_EnvioSMS = Me.EmployeeRow.Opc_EnvioSMS
            _employee.EmployeeRow.Opc_NoBorrar_SiComprobante = Me.EmployeeRow.Opc_NoBorrar_SiComprobante
            _employee.EmployeeRow.Opc_AnularLineaComandaAparcada = Me.EmployeeRow.Opc_AnularLineaComandaAparcada
            _employee.EmployeeRow.Opc_VariarUniComprobante = Me.EmployeeRow.Opc_VariarUniComprobante
            _employee.EmployeeRow.Opc_Fra_Rectificativas = Me.EmployeeRow.Opc_Fra_Rectificativas
            _employee.EmployeeRow.Opc_ConsultaSaldo = Me.EmployeeRow.Opc_ConsultaSaldo
            _employee.EmployeeRow.Opc_CargaTarjeta = Me.EmployeeRow.Opc_CargaTarjeta
            _employee.EmployeeRow.Opc_Deposito = Me.EmployeeRow.Opc_Deposito
            _employee.EmployeeRow.Opc_Encargos = Me.EmployeeRow.Opc_Encargos
            _employee.EmployeeRow.Opc_Cierres_Centralizados = Me.EmployeeRow.Opc_Cierres_Centralizados
            _employee.EmployeeRow.Handy_Anular_Linea = Me.EmployeeRow.Handy_Anular_Linea
            _employee.EmployeeRow.Handy_Anular_Linea_Comprobante = Me.EmployeeRow.Handy_Anular_Linea_Comprobante
            _employee.EmployeeRow.Handy_AnularLineaComandaAparcada = Me.EmployeeRow.Handy_AnularLineaComandaAparcada
            _employee.EmployeeRow.Handy_VariarUniComprobante = Me.EmployeeRow.Handy_VariarUniComprobante
            _employee.EmployeeRow.Handy_VariarPrecioComprobante = Me.EmployeeRow.Handy_VariarPrecioComprobante
            _employee.EmployeeRow.Handy_Anular_Linea_Envio_Cocina = Me.EmployeeRow.Handy_Anular_Linea_Envio_Cocina
            _employee.EmployeeRow.Handy_VariarUniEnviadasCocina = Me.EmployeeRow.Handy_VariarUniEnviadasCocina
            _employee.EmployeeRow.Handy_Emitir_Comprobante = Me.EmployeeRow.Handy_Emitir_Comprobante
            _employee.EmployeeRow.Handy_Emitir_Ticket = Me.EmployeeRow.Handy_Emitir_Ticket
            _employee.EmployeeRow.Handy_Invitacion = Me.EmployeeRow.Handy_Invitacion
            _employee.EmployeeRow.Handy_Modif_Precio = Me.EmployeeRow.Handy_Modif_Precio
            _employee.EmployeeRow.Handy_Traspaso_Mesas = Me.EmployeeRow.Handy_Traspaso_Mesas
            _employee.EmployeeRow.Handy_Unidades_Negativas = Me.EmployeeRow.Handy_Unidades_Negativas
            _employee.EmployeeRow.Opc_InformesAutomaticos = Me.EmployeeRow.Opc_InformesAutomaticos
            _employee.EmployeeRow.Opc_Planning = Me.EmployeeRow.Opc_Planning
            _employee.EmployeeRow.Opc_Rtf_FichasTecnicas = Me.EmployeeRow.Opc_Rtf_FichasTecnicas
            _employee.EmployeeRow.Handy_P1_P5 = Me.EmployeeRow.Handy_P1_P5
            _employee.EmployeeRow.Handy_SepararComanda = Me.EmployeeRow.Handy_SepararComanda
            _employee.EmployeeRow.Opc_UtilidadExterna = Me.EmployeeRow.Opc_UtilidadExterna
            _employee.EmployeeRow.Opc_ModifArqueoUnaVez = Me.EmployeeRow.Opc_ModifArqueoUnaVez

            _employee.EmployeeRow.Opc_ChequeRegalo = Me.EmployeeRow.Opc_ChequeRegalo
            _employee.EmployeeRow.Opc_Arreglos = Me.EmployeeRow.Opc_Arreglos
            _employee.EmployeeRow.Opc_ReservasTyC = Me.EmployeeRow.Opc_ReservasTyC
            _employee.EmployeeRow.Opc_UtilidadesCajonAut = Me.EmployeeRow.Opc_UtilidadesCajonAut
            _employee.EmployeeRow.Opc_ResumenSaldos = Me.EmployeeRow.Opc_ResumenSaldos
            _employee.EmployeeRow.Opc_DesconexionHandys = Me.EmployeeRow.Opc_DesconexionHandys
            _employee.EmployeeRow.Opc_VariarPrecioComprobante = Me.EmployeeRow.Opc_VariarPrecioComprobante
            _employee.EmployeeRow.Opc_Anular_SubLineaComandaAparcada = Me.EmployeeRow.Opc_Anular_SubLineaComandaAparcada
            _employee.EmployeeRow.Opc_Anular_SubLineaEmisionComprobante = Me.EmployeeRow.Opc_Anular_SubLineaEmisionComprobante
            _employee.EmployeeRow.Opc_Anular_SubLineaEnviadaCocina = Me.EmployeeRow.Opc_Anular_SubLineaEnviadaCocina
            _employee.EmployeeRow.Handy_Anular_SubLineaComandaAparcada = Me.EmployeeRow.Handy_Anular_SubLineaComandaAparcada
            _employee.EmployeeRow.Handy_Anular_SubLineaEmisionComprobante = Me.EmployeeRow.Handy_Anular_SubLineaEmisionComprobante
            _employee.EmployeeRow.Handy_Anular_SubLineaEnviadaCocina = Me.EmployeeRow.Handy_Anular_SubLineaEnviadaCocina
            _employee.EmployeeRow.SeguridadCajonAutomatico = Me.EmployeeRow.SeguridadCajonAutomatico
            _employee.EmployeeRow.SeguridadSMARTtill = Me.EmployeeRow.SeguridadSMARTtill
            _employee.EmployeeRow.Opc_ReabrirTurnos = Me.EmployeeRow.Opc_ReabrirTurnos
            _employee.EmployeeRow.Opc_ModificarClientes = Me.EmployeeRow.Opc_ModificarClientes
            _employee.EmployeeRow.Opc_EstadisticaVentas = Me.EmployeeRow.Opc_EstadisticaVentas
            ' NuevosPermisos is copied too, so IsOptionEnabled answers the same for the target as
            ' for the source after the save.
            _employee.EmployeeRow.NuevosPermisos = Me.EmployeeRow.NuevosPermisos

            ' The result of Grabar is not checked. True therefore means only that codigo was read
            ' and the copy was attempted.
            _employee.Grabar(False, True, True, True)

            Return True
        Else

            Return False
        End If
    End Function


#End Region

#Region "Consultas de empleados"

    ''' <summary>
    ''' True when the employee read has option Opcion on among its permissions (NuevosPermisos).
    ''' </summary>
    Public Function IsOptionEnabled(ByVal Opcion As SyncOptionsC.SyncOptionsCKind) As Boolean
        ' Both guards come before the typed NuevosPermisos getter, which would throw on DBNull. A
        ' missing row or a null permission set therefore reads as "not enabled" for every option.
        If EmployeeRow Is Nothing OrElse EmployeeRow.IsNull("NuevosPermisos") Then Return False
        Dim Opciones As New SyncOptionsC
        Opciones.Label = EmployeeRow.NuevosPermisos
        Return Opciones.IsOptionEnabled(Opcion)
    End Function


    Private Shared Function LeerEmpleados(ByVal Filtro As String, ByVal Valor As Object) As CapaDatos.DsCamareros.CamarerosDataTable
        Dim Tabla As New CapaDatos.DsCamareros.CamarerosDataTable
        Using ta As New CapaUtil.zTableAdapter
            ' Valor is passed as a SqlParameter rather than concatenated into Filtro, so callers
            ' hand over raw values such as wristband strings.
            ta.FillConParametros(Tabla, "*", "Camareros", Filtro, New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Valor", Valor)}, "Codigo", True)
        End Using
        Return Tabla
    End Function

    ''' <summary>
    ''' True when an employee with that code exists.
    ''' </summary>
    Public Shared Function ExisteEmpleado(ByVal Codigo As Decimal) As Boolean
        ' Loads the matching rows only to count them; any count above zero means the code exists.
        Return LeerEmpleados("Codigo = @Valor", Codigo).Rows.Count > 0
    End Function

    ''' <summary>
    ''' The employee's name, "" when the code does not exist.
    ''' </summary>
    Public Shared Function ObtenerNombreEmpleado(ByVal Codigo As Decimal) As String
        Dim Tabla As CapaDatos.DsCamareros.CamarerosDataTable = LeerEmpleados("Codigo = @Valor", Codigo)
        ' The IsNull check avoids the StrongTypingException the typed Nombre getter raises on
        ' DBNull. A row with a null name therefore gives the same "" as a missing code.
        If Tabla.Rows.Count = 0 OrElse Tabla(0).IsNull("Nombre") Then Return ""
        Return Tabla(0).Nombre
    End Function

    ''' <summary>
    ''' The code of the employee whose wristband code is CodigoPulsera, 0 when none has it.
    ''' </summary>
    Public Shared Function BuscarEmpleadoPorPulsera(ByVal CodigoPulsera As String) As Decimal
        ' Null or empty input returns 0 without querying. 0 is also the "not found" answer, so
        ' callers cannot tell no match from an employee whose Codigo is 0.
        If String.IsNullOrEmpty(CodigoPulsera) Then Return 0
        Dim Tabla As CapaDatos.DsCamareros.CamarerosDataTable = LeerEmpleados("Codigo_Pulsera = @Valor", CodigoPulsera)
        If Tabla.Rows.Count = 0 Then Return 0
        ' If several employees share the wristband code, the first row of the returned table is
        ' used.
        Return Tabla(0).Codigo
    End Function

    ''' <summary>
    ''' The hours the employee is scheduled (Horas_*CP) and agreed (HorasPactadas_*CP) to work on the
    ''' weekday of Fecha; False when the employee's schedule for that day cannot be read.
    ''' </summary>
    Public Shared Function CalculateScheduledHours(ByVal Empleado As CapaDatos.DsCamareros.CamarerosRow, ByVal Fecha As Date,
                                                   ByRef Programadas As Decimal, ByRef Pactadas As Decimal) As Boolean
        ' Date.DayOfWeek counts from Sunday as 0, which is why the array starts with Domingo. For
        ' example, a Wednesday gives DayOfWeek 3, which selects "Miercoles", so the columns read
        ' are Horas_MiercolesCP and HorasPactadas_MiercolesCP. A Monday gives index 1, "Lunes",
        ' which becomes HorasPactadas_LuneasCP below.
        Dim Dia As String = {"Domingo", "Lunes", "Martes", "Miercoles", "Jueves", "Viernes", "Sabado"}(Fecha.DayOfWeek)
        ' Only InvalidCastException is caught, as raised by CDec on a DBNull column. A column name
        ' absent from the row raises ArgumentException, and a Nothing Empleado raises
        ' NullReferenceException; both propagate.
        Try
            ' Programadas is assigned before Pactadas is read. If only the agreed-hours column is
            ' null, the method returns False with Programadas already updated and Pactadas
            ' unchanged.
            Programadas = CDec(Empleado("Horas_" & Dia & "CP"))
            ' The Monday agreed-hours column is spelt HorasPactadas_LuneasCP.
            Pactadas = CDec(Empleado("HorasPactadas_" & If(Dia = "Lunes", "Luneas", Dia) & "CP"))
            Return True
        Catch ex As InvalidCastException
            Return False
        End Try
    End Function

#End Region

End Class
