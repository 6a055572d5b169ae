' Declares only private form state: a DsImpresoras row, an original date and time, a flag, two
' Integer limits and a DsConfigReservas row.
Imports CapaDatos

Public Class QuickOrderForm

#Region "Variables"

    Private stImpresora As DsImpresoras.ImpresorasRow
    Private dtFechaOriginal As Date
    Private dtHoraOriginal As Date
    Private blnCambiarFechaTurno As Boolean
    Private intHoraMinima As Integer
    Private intHoraMaxima As Integer
    Private stConfigReservas As DsConfigReservas.Config_Reservas_CabeceraRow

#End Region

End Class
