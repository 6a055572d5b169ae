''' <summary>
''' Answers whether the signed-in waiter may use a named option, based on a shared waiter row and a
''' flag that marks it as read. HasPermission first grants options whose own flag is set on the row.
''' It then lets supervisors through for nearly any name. For everyone else it checks a few more row
''' flags and, for some names, reloads the employee and asks whether a sync option is enabled.
''' Obtener and ObtenerEmpleadoActual expose the same shared row.
''' </summary>
Public Class WaiterPermissions

    Private Shared waiterRow As CapaDatos.DsCamareros.CamarerosRow
    Private Shared dataRead As Boolean   'a true cuando ya se había leído del datasource
    Public Shared IsLoaded As Boolean
    Public Shared ReportAccessTable As CapaDatos.DsCamareros.Camareros_AccesoInformesDataTable

    Public Shared Function HasPermission(ByVal optionName As String) As Boolean
        ' Until dataRead is set, every option is denied, whatever the row holds.
        If Not dataRead Then Return False

        ' Each option here is granted when its own flag on the row is set. A cleared flag falls
        ' through to the supervisor test, so FormTpvCaja with Opc_Caja False but Supervisor True
        ' still returns True at the supervisor branch.
        If optionName = "FormTpvCaja" AndAlso waiterRow.Opc_Caja Then Return True
        If optionName = "FormConceptosCaja" AndAlso waiterRow.Opc_ConceptosCaja Then Return True
        If optionName = "FormTpvEntradaDeposito" AndAlso waiterRow.Opc_Deposito Then Return True
        If optionName = "FormTpvArqueo" AndAlso waiterRow.Opc_Arqueo Then Return True
        If optionName = "FormCajaCerrar" AndAlso waiterRow.Opc_Cierres Then Return True
        If optionName = "FormInformesAutomaticos" AndAlso waiterRow.Opc_ConfInformesAut Then Return True
        If optionName = "OpcionLiquidaciónEmpleados" AndAlso waiterRow.Opc_LiquidacionCamareros Then Return True
        If optionName = "FormTpvCobros" AndAlso waiterRow.Opc_Cobros Then Return True
        If optionName = "FormTpvInformes" AndAlso waiterRow.Opc_Informes Then Return True
        If optionName = "FormTpvVisualizadorDocumentos" AndAlso waiterRow.Opc_ConsultaDocumentos Then Return True
        If optionName = "FormTpvEntradaApuntes" AndAlso waiterRow.Opc_ApuntesCaja Then Return True
        If optionName = "EnviosSMS" AndAlso waiterRow.Opc_EnvioSMS Then Return True
        If optionName = "BorrarConsumiciones" AndAlso waiterRow.Opc_BorradorConsumiciones Then Return True
        If optionName = "BorrarGuardarropa" AndAlso waiterRow.Opc_BorradorGuardarropa Then Return True
        If optionName = "InformesAutomaticos" AndAlso waiterRow.Opc_InformesAutomaticos Then Return True
        If optionName = "AbonarTicket" AndAlso waiterRow.Opc_AbonoTicket Then Return True
        If optionName = "ImpArqueoCiego" AndAlso waiterRow.Opc_ImpArqueoCiego Then Return True
        If optionName = "ImpArqueoGeneral" AndAlso waiterRow.Opc_ImpArqueoGeneral Then Return True
        If optionName = "ImpArqueoSimple" AndAlso waiterRow.Opc_ImpArqueoSimple Then Return True
        If optionName = "CerrarTurno" AndAlso waiterRow.Opc_CerrarTurno Then Return True
        If optionName = "CerrarDia" AndAlso waiterRow.Opc_CerrarDia Then Return True
        If optionName = "VerYBorrarCaja" AndAlso waiterRow.Opc_VerBorrarCaja Then Return True
        If optionName = "AnularApunte" AndAlso waiterRow.Opc_AnularApunte Then Return True
        If optionName = "CajonEnCaja" AndAlso waiterRow.Opc_CajonEnCaja Then Return True
        If optionName = "FormCajaCierreCentralizado" AndAlso waiterRow.Opc_Cierres_Centralizados Then Return True
        If optionName = "FormTpvPlanning" AndAlso waiterRow.Opc_Planning Then Return True
        If optionName = "ResumenSaldos" AndAlso waiterRow.Opc_ResumenSaldos Then Return True
        ' When this flag is cleared, the supervisor branch returns the same flag, so a supervisor
        ' gets this permission only through the flag itself.
        If optionName = "Permiso_Para_Modificar_CP" AndAlso waiterRow.Permiso_Para_Modificar_CP Then Return True

        ' Supervisors get any name, even one matched nowhere in this method, except
        ' ImpArqueoUnaVez, which is always False for them even when Opc_ImpArqueoUnaSolaVez is
        ' set. Everything below runs only for non-supervisors.
        If waiterRow.Supervisor Then
            If optionName = "ImpArqueoUnaVez" Then Return False
            If optionName = "Permiso_Para_Modificar_CP" Then Return waiterRow.Permiso_Para_Modificar_CP
            Return True
        End If

        ' These flags are consulted only for non-supervisors.
        If optionName = "ImpArqueoUnaVez" AndAlso waiterRow.Opc_ImpArqueoUnaSolaVez Then Return True
        If optionName = "ModifArqueo" AndAlso waiterRow.Opc_ModifArqueoUnaVez Then Return True

        If optionName = "UtilidadesCajonAut" AndAlso waiterRow.Opc_UtilidadesCajonAut Then Return True
        If optionName = "FormCajaReabrir" AndAlso waiterRow.Opc_ReabrirTurnos Then Return True
        If optionName = "FormConsola" AndAlso waiterRow.Opc_EstadisticaVentas Then Return True

        ' These options have no flag on the cached row. Each one builds a new EmployeeMaintenance,
        ' reads the waiter by Codigo from the data source on every call, and returns True only
        ' when that sync option is enabled.
        If optionName = "FormReimpresionCierre" Then
            Dim ip As New EmployeeMaintenance(False, False)
            ip.Leer(waiterRow.Codigo)
            If ip.IsOptionEnabled(SyncOptionsC.SyncOptionsCKind.ReimpresionInformeCierreLocal) Then Return True
        End If

        If optionName = "FormConfigPerfilesInformes" Then
            Dim ip As New EmployeeMaintenance(False, False)
            ip.Leer(waiterRow.Codigo)
            If ip.IsOptionEnabled(SyncOptionsC.SyncOptionsCKind.PermitirConfigurarPerfilesInforme) Then Return True
        End If

        If optionName = "FormConfig_CierresAutomaticos" Then
            Dim ip As New EmployeeMaintenance(False, False)
            ip.Leer(waiterRow.Codigo)
            If ip.IsOptionEnabled(SyncOptionsC.SyncOptionsCKind.GestionarCierresAutomaticos) Then Return True
        End If

        If optionName = "FormHistoricoCierresAutomaticos" Then
            Dim ip As New EmployeeMaintenance(False, False)
            ip.Leer(waiterRow.Codigo)
            If ip.IsOptionEnabled(SyncOptionsC.SyncOptionsCKind.VerHistoricoCierresAutomaticos) Then Return True
        End If

        If optionName = "VerTotalesResumenSaldo" Then
            Dim ip As New EmployeeMaintenance(False, False)
            ip.Leer(waiterRow.Codigo)
            If ip.IsOptionEnabled(SyncOptionsC.SyncOptionsCKind.VerTotalesResumenSaldos) Then Return True
        End If

        ' Any name not matched above, or whose flag or sync option is off, is denied.
        Return False
    End Function
    ''' <summary>
    ''' The signed-in waiter's row, read again from the database with Releer; Nothing when no
    ''' waiter has been read.
    ''' </summary>
    Public Shared Function Obtener(ByVal Releer As Boolean) As CapaDatos.DsCamareros.CamarerosRow
        ' With Releer False or no waiter row, the cached row is returned unchanged. When Leer
        ' fails, the old row is kept. dataRead is not consulted here.
        If Releer AndAlso waiterRow IsNot Nothing Then
            Dim Empleado As New EmployeeMaintenance(False, False)
            If Empleado.Leer(waiterRow.Codigo) Then waiterRow = Empleado.EmployeeRow
        End If
        Return waiterRow
    End Function

    ''' <summary>
    ''' The signed-in waiter's code, 0 when none is.
    ''' </summary>
    Public Shared Function ObtenerEmpleadoActual() As Decimal
        ' The code is returned only after the row has been read and is present.
        If Not dataRead OrElse waiterRow Is Nothing Then Return 0D
        Return waiterRow.Codigo
    End Function

    ''' <summary>
    ''' The licence check of the automatic reports of the terminals TerminalInicial to
    ''' TerminalFinal: "" when they may print them, else the reason. No file holds the licences of
    ''' this option, so the terminals never hold it.
    ''' </summary>
    Public Shared Function LicenciasImpresionesAutomaticas(ByVal Tipo As String, ByVal TerminalInicial As Decimal, ByVal TerminalFinal As Decimal) As String
        ' The text is built from the two terminal numbers alone, whatever Tipo holds. Terminals 3
        ' and 5 give "LOS TERMINALES 3 A 5 NO TIENEN…".
        Return String.Format("LOS TERMINALES {0} A {1} NO TIENEN LICENCIA DE IMPRESIÓN AUTOMÁTICA DE INFORMES.", TerminalInicial, TerminalFinal)
    End Function

End Class
