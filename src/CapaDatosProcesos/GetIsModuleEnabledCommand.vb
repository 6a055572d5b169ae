' Answers whether one module is enabled, given its identifier as a string. EjecutarProceso maps
' each known identifier to a check in AppConfiguration and copies the result into Enabled. A group
' of known identifiers runs no check, and any unknown identifier gives False. An exception thrown
' by a check is returned as the error message instead of leaving the command.
Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Devuelve la activación de un módulo
''' </summary>
Public Class GetIsModuleEnabledCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetIsModuleEnabled, wsOutputGetIsModuleEnabled)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(-938031256)
        End Get
    End Property

    ''' <summary>
    ''' Only oEntrada.ModuleId is read; the session argument is not used.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(oEntrada As wsInputGetIsModuleEnabled, oSalida As wsOutputGetIsModuleEnabled, ausEmisor As CapaUtil.IBdpSocketSessionInfo)
        'Selección de bloque
        Try
            ' Identifiers are matched as whole strings. Most are one character, but "81", "82" and
            ' "SincronizacionCentral" are longer, so "8" and "81" select different branches.
            Select Case oEntrada.ModuleId
                Case "1"  '  MODULOS_IdEkon
                    oSalida.Enabled = AppConfiguration.ModuloEkon()
                Case "2"  '  MODULOS_IdReservas
                    oSalida.Enabled = AppConfiguration.ModuloReservas()
                Case "9"  '  MODULOS_IdAlmacen
                    oSalida.Enabled = AppConfiguration.ModuloAlmacen()
                Case "A"  '  MODULOS_IdNominas
                    oSalida.Enabled = AppConfiguration.ModuloNominas()
                Case "B"  '  MODULOS_IdSAT
                    oSalida.Enabled = AppConfiguration.ModuloSAT()
                Case ""  '  MODULOS_IdCartas
                    oSalida.Enabled = AppConfiguration.ModuloCartas()
                Case "D"  '  MODULOS_IdCitas
                    oSalida.Enabled = AppConfiguration.ModuloCitas()
                Case "E"  '  MODULOS_IdAvisos
                    oSalida.Enabled = AppConfiguration.ModuloAvisos()
                Case "F"  '  MODULOS_IdFacturacion
                    ' Invoicing is answered by FacturacionActiva rather than by a helper named
                    ' after the module.
                    oSalida.Enabled = AppConfiguration.FacturacionActiva()
                Case "G"  '  MODULOS_IdContabilidad
                    oSalida.Enabled = AppConfiguration.ModuloContabilidad()
                Case "H"  '  MODULOS_IdInventario
                    oSalida.Enabled = AppConfiguration.ModuloInventario()
                Case "I"  '  MODULOS_IdEleGestion
                    oSalida.Enabled = AppConfiguration.ModuloEleGestion()
                Case "J"  '  MODULOS_IdAgentes
                    oSalida.Enabled = AppConfiguration.ModuloAgentes()
                Case "K"  '  MODULOS_IdProveedores
                    oSalida.Enabled = AppConfiguration.ModuloProveedores()
                Case "L"  '  MODULOS_IdParcelas
                    oSalida.Enabled = AppConfiguration.ModuloParcelas()
                Case "M"  '  MODULOS_IdCentros
                    oSalida.Enabled = AppConfiguration.ModuloCentros()
                Case "N"  '  MODULOS_IdEleProduccion
                    oSalida.Enabled = AppConfiguration.ModuloEleProduccion()
                Case "O"  '  MODULOS_IdTelefoniaCrm
                    oSalida.Enabled = AppConfiguration.ModuloTelefoniaCrm()
                Case "P"  '  MODULOS_IdPresupuestos
                    oSalida.Enabled = AppConfiguration.ModuloPresupuestos()
                Case "Q"  '  MODULOS_IdPedidos
                    ' Orders and point of sale are answered by differently named helpers, but each
                    ' still returns one flag copied into Enabled.
                    oSalida.Enabled = AppConfiguration.IsOrdersModuleEnabled()
                Case "R"  '  MODULOS_IdAlbaranesCliente
                    oSalida.Enabled = AppConfiguration.ModuloAlbaranesCliente()
                Case "S"  '  MODULOS_IdFacturasCliente
                    oSalida.Enabled = AppConfiguration.ModuloFacturasCliente()
                Case "U"  '  MODULOS_IdTPV
                    oSalida.Enabled = AppConfiguration.IsTpvEnabled()
                Case "V"  '  MODULOS_IdContratos
                    oSalida.Enabled = AppConfiguration.ModuloContratos()
                Case "W"  '  MODULOS_IdAlertasMensajes
                    oSalida.Enabled = AppConfiguration.ModuloAlertasMensajes()
                Case "X"  '  MODULOS_IdIAestadisticas
                    oSalida.Enabled = AppConfiguration.ModuloIAestadisticas()
                Case "Ç"  '  MODULOS_IdCajas
                    oSalida.Enabled = AppConfiguration.ModuloCajas()
                Case "Ñ"  '  MODULOS_IdMantenimientoInmuebles
                    oSalida.Enabled = AppConfiguration.ModuloMantenimientoInmuebles()
                Case "81"  '  MODULOS_IdOT
                    oSalida.Enabled = AppConfiguration.ModuloOT()
                Case "82"  '  MODULOS_IdNFC
                    oSalida.Enabled = AppConfiguration.ModuloNFC()

                ' These identifiers set nothing, so Enabled keeps whatever value the new output
                ' object already had.
                Case "3", "4", "5", "6", "7", "8", "T"

                ' This is not a module code: it reports the EsSincroAgenteCentral configuration
                ' flag instead.
                Case "SincronizacionCentral"
                    oSalida.Enabled = AppConfiguration.Configuration.EsSincroAgenteCentral

                Case Else
                    ' Any other identifier reports False without setting an error message.
                    oSalida.Enabled = False
            End Select
        Catch ex As Exception
            ' A failing check leaves Enabled unchanged and puts the exception text into
            ' ErrorMessage.
            oSalida.ErrorMessage = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Builds an output that carries only the given error text.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetIsModuleEnabled
        Return New wsOutputGetIsModuleEnabled With {.ErrorMessage = sError}
    End Function

    ''' <summary>
    ''' There is nothing to release.
    ''' </summary>
    Public Overrides Sub onDispose()
    End Sub

End Class
