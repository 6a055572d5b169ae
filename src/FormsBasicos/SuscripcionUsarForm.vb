' Holds the private state of a touch-keyboard form for using a subscription: its number and code,
' its data, a distributor id, a date range and one item.
Imports CapaDatos
Imports System.Data.OleDb
Imports CapaUtil
Imports ControlFiscal
Imports CapaDatos_Comunicaciones
Imports System.Math
Imports CapaDatos_Gestion



Partial Public Class SuscripcionUsarForm
    Inherits TouchKeyboardForm

    Private numeroSuscripcion As Integer
    Private codigoSuscripcion As String
    Private datosSuscripcion As SubscriptionData
    Private idDistribuidor As String
    ''' <summary>
    ''' Nothing here checks that fechaDesde comes before fechaHasta.
    ''' </summary>
    Private fechaDesde As DateTime
    Private fechaHasta As DateTime
    Private itemSuscripcion As SubscriptionData.SubscriptionItem

End Class
