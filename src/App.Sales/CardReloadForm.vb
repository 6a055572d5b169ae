' Holds state for a partial form class derived from CapaUtil.FormBaseVisual: a device with events,
' frame colors, a start and end time, terminal parameters and payment details.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports CapaRecursos.BotonNaranja.TipoEstiloVisual
Imports CapaDatos.DsParametrosTpv

Partial Public Class CardReloadForm
	Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' Because it is declared WithEvents, Handles clauses in this class bind to whichever instance
    ''' is assigned here.
    ''' </summary>
    Private WithEvents Grabadora As Perifericos.HAL_Grabadoras

    Private Color1VerdeRecuadro As Color
    Private Color2VerdeRecuadro As Color
    Private ColorRojoRecuadro As Color
    Private ColorAmarilloRecuadro As Color

    Private FechaInicio As DateTime
    Private FechaFin As DateTime

    Private ParametrosTerminal As ParametrosDelTerminalRow

    Private FormasDePago As CapaDatos.DsParametrosTpv.FormasDePagoDataTable
    Private ImportePagar As Decimal
    Private ImporteIncremento As Decimal
    Private CodigoFormaPago As String
    Private NumeroTarjeta As String
    Private TipoTarjeta As Integer

End Class
