' Holds form-wide state for this partial class: an editing flag, a typed reservation row, a grid
' row, and customer and tariff codes.
Imports CapaDatos

Partial Public Class ReservasRapidasForm

    Private zModificando As Boolean
    Private zif As Boolean
    Private zReservasRapidasRowNew As DsReservasRapidas.Reservas_RapidasRow
    Private zrowCabecera As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private CodCliente As Decimal
    Private CodTarifa As Decimal

    Private Const zTiempoRestaurarFuncionBtn As Integer = 30000

End Class
