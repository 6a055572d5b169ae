' Holds the form's state: tables and rows typed from the imported CapaDatos data sets, plus a
' date, two decimals and two Boolean flags.
Imports CapaDatos

Public Class ReservationSaveForm
    Private _FormasPago As DsParametrosTpv.FormasDePagoDataTable
    Private _ConfiguracionPat As DsParametrosTpv.ParametrosDelTerminalRow
    Private _AlbaranIdScript As Date
    Private _MostrandoMensajeError As Boolean
    Private _Impresora As DsImpresoras.ImpresorasRow

    Private _Credito As Decimal
    Private _Delta As Decimal

    Private _ProcesandoIP As Boolean

End Class
