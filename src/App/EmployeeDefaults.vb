''' <summary>
''' Fills an employee record with a fixed set of starting values and also carries a public employee
''' count. The private routine takes an EmployeeMaintenance by reference and writes through one With
''' block on its EmployeeRow. Text fields are emptied, nearly every Opc_ and Handy_ permission flag
''' is switched off, and numeric settings and working hours are zeroed, while a handful of fields
''' are set True or to 1. The ten external utility permissions are built in a SyncOptionsC object
''' whose Label is stored as one field. The row's Nombre is read but never written.
''' </summary>
Public Class EmployeeDefaults

    ''' <summary>
    ''' The number of employees the first-run wizard's employee page lists (0 when none).
    ''' </summary>
    Public IEmpleados As Integer

    ''' <summary>
    ''' Resets the employee held in x to defaults. The With block writes into x.EmployeeRow itself, so
    ''' the caller sees every change. Nombre is not reset and is kept.
    ''' </summary>
    Private Sub SetEmployeeDefaults(ByRef x As CapaDatosProcesos.EmployeeMaintenance)
        ' x.EmployeeRow is evaluated once on entry to the block, so every member access below,
        ' including the read of .Nombre near the end, goes to that single row.
        With x.EmployeeRow
            .Direccion = ""
            .Codigo_Postal = "" : .Poblacion = "" : .Nif = "" : .Tel_Fijo = "" : .Tel_Movil = "" : .E_Mail = "" : .Tipo_Comision = 0
            ' Tipo_Empleado gets 1 rather than 0, one of the few non-zero defaults along with
            ' TipoJornada_CP further down.
            .Tipo_Empleado = 1
            ' The password gets the fixed value "0000", but Activar_PassWord and
            ' Activar_passWord_Presencia are set False on the next line.
            .PassWord = "0000"
            .Activar_PassWord = False : .Activar_passWord_Presencia = False : .Empleado_Vendedor = True : .Supervisor_CP = False : .Con_Presencia = False
            .Zurdo = False
            .Codigo_Pulsera = ""

            .Ruta_Grafico = ""

            ' Every Opc_ flag in this statement is False, but it ends with Supervisor = True, so a
            ' reset employee keeps the Supervisor flag while Supervisor_CP above stays False.
            .Nombre_Abrev1 = "" : .Nombre_Abrev2 = "" : .Opc_AnularLinea = False : .Opc_DtoLinea = False : .Opc_Cobros = False : .Opc_OtrasOpciones = False : .Opc_TicketsFactura = False : .Opc_TraspasoMesas = False _
            : .Opc_BorrarTicket = False : .Opc_Invitacion = False : .Opc_Dto = False : .Opc_Propina = False : .Opc_Cajon = False : .Opc_TransferenciaPago = False _
            : .Opc_RepetirTicket = False : .Opc_Caja = False _
            : .Opc_Personal = False : .Opc_AbonoTicket = False : .Opc_Utilidades = False : .Opc_Precio = False : .Opc_Comprobante = False _
            : .Opc_DividirFactura = False : .Opc_Regalo = False : .Opc_SepararFacturas = False : .Opc_Recargo = False : .Opc_AbonoPorLinea = False : .Opc_AnularLineaCocina = False _
            : .Opc_VariarUniEnviadasCocina = False : .Opc_ModificarPrecio = False : .Supervisor = True
            .Opc_Reservas = False
            .Opc_VerBorrarCaja = False
            ' Every flag across this three-line statement is False; nothing here is set True.
            .Opc_Informes = False : .Opc_ConsultaDocumentos = False : .Opc_ApuntesCaja = False : .Opc_Cierres = False : .Opc_Arqueo = False : .Opc_ImpArqueoCiego = False : .Opc_ImpArqueoGeneral = False _
            : .Opc_ImpArqueoSimple = False : .Opc_ImpArqueoUnaSolaVez = False : .Opc_CerrarTurno = False : .Opc_CerrarDia = False : .Opc_ConfInformesAut = False : .Opc_LiquidacionCamareros = False : .Opc_ConceptosCaja = False : .Opc_EnvioSMS = False _
            : .Opc_Deposito = False : .Opc_NoBorrar_SiComprobante = False

            .Opc_AnularLineaComandaAparcada = False : .Opc_VariarUniComprobante = False _
            : .Opc_Fra_Rectificativas = False : .Opc_Encargos = False : .Observaciones = ""
            .Handy_Anular_Linea = False : .Handy_Anular_Linea_Comprobante = False : .Handy_AnularLineaComandaAparcada = False : .Handy_VariarUniComprobante = False : .Handy_Anular_Linea_Envio_Cocina = False _
            : .Handy_VariarUniEnviadasCocina = False : .Handy_Emitir_Comprobante = False : .Handy_Emitir_Ticket = False : .Handy_Invitacion = False : .Handy_Modif_Precio = False _
            : .Handy_Traspaso_Mesas = False
            .Handy_Unidades_Negativas = False
            ' Acceso_Informes is True, while PerfilInformes is 0 and SoloInformesDelPerfil is
            ' False further down.
            .Acceso_Informes = True : .RestriccCambioFechaInf = False
            .Opc_Cierres_Centralizados = False : .Opc_InformesAutomaticos = False : .Opc_Planning = False : .Opc_Rtf_FichasTecnicas = False
            .Handy_P1_P5 = False : .Handy_SepararComanda = False : .Opc_UtilidadExterna = False : .Opc_ModifArqueoUnaVez = False : .Opc_Arreglos = False _
            : .Opc_ReservasTyC = False _
            : .Opc_ChequeRegalo = False : .Opc_UtilidadesCajonAut = False : .Opc_ResumenSaldos = False : .Handy_VariarPrecioComprobante = False : .Opc_VariarPrecioComprobante = False _
            : .Impresora_Cajon = 0 : .Opc_BorradorConsumiciones = False : .Opc_BorradorGuardarropa = False _
            : .Permiso_Para_Modificar_CP = False _
            : .Handy_Anular_SubLineaComandaAparcada = False _
            : .Handy_Anular_SubLineaEmisionComprobante = False _
            : .Handy_Anular_SubLineaEnviadaCocina = False _
            : .Opc_Anular_SubLineaComandaAparcada = False _
            : .Opc_Anular_SubLineaEmisionComprobante = False _
            : .Opc_Anular_SubLineaEnviadaCocina = False
            .SeguridadCajonAutomatico = 0
            .SeguridadSMARTtill = 0
            .Opc_ReabrirTurnos = False
            .Opc_ModificarClientes = False
            .Opc_EstadisticaVentas = False

            ' The totals are set to 0 directly rather than summed, which stays consistent only
            ' because all seven per-day values are 0 (0+0+0+0+0+0+0 = 0).
            .TipoJornada_CP = 1 : .Horas_LunesCP = 0 : .Horas_MartesCP = 0 : .Horas_MiercolesCP = 0 : .Horas_JuevesCP = 0 : .Horas_ViernesCP = 0 : .Horas_SabadoCP = 0 : .Horas_DomingoCP = 0 _
            : .TotalHoras = 0 _
            : .HorasPactadas_LuneasCP = 0 : .HorasPactadas_MartesCP = 0 : .HorasPactadas_MiercolesCP = 0 : .HorasPactadas_JuevesCP = 0 : .HorasPactadas_ViernesCP = 0 : .HorasPactadas_SabadoCP = 0 : .HorasPactadas_DomingoCP = 0 _
            : .TotalHorasParciales = 0

            ' 20110511: Los permisos de las Utilidades Externas.
            Dim NuevosPermisos As New CapaDatosProcesos.SyncOptionsC
            ' A new SyncOptionsC is built instead of starting from the row's current
            ' NuevosPermisos, so the stored value depends only on this object's starting state and
            ' the ten SetOption calls.
            NuevosPermisos.SetOption(0, False)
            ' The ten external utility permissions are slots 0 to 9 of the permissions label, all off.
            NuevosPermisos.SetOption(1, False)
            NuevosPermisos.SetOption(2, False)
            NuevosPermisos.SetOption(3, False)
            NuevosPermisos.SetOption(4, False)
            NuevosPermisos.SetOption(5, False)
            NuevosPermisos.SetOption(6, False)
            NuevosPermisos.SetOption(7, False)
            NuevosPermisos.SetOption(8, False)
            NuevosPermisos.SetOption(9, False)
            ' Label is read only after all ten SetOption calls, so the stored value reflects every
            ' slot set above.
            .NuevosPermisos = NuevosPermisos.Label

            .PerfilInformes = 0
            .SoloInformesDelPerfil = False
            .SoloAccesoInformesBackOfficeWeb = False
            .Inicio_Cta_IBAN = ""
            .Cuenta_Corriente = ""
            .BIC = ""
            ' Nombre is not assigned anywhere in this routine, so this copies the employee's
            ' existing name into Nombre_ListadosControlPresencia rather than emptying it.
            .Nombre_ListadosControlPresencia = .Nombre
            .CodigoEmpleado_Timenet = ""
        End With
    End Sub
End Class
