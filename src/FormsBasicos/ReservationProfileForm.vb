' Declares ReservationProfileForm, importing the UltraWinGrid, CapaUtil and DsPerfilReservas
' namespaces for its code.
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaDatos.DsPerfilReservas

Public Class ReservationProfileForm


End Class
