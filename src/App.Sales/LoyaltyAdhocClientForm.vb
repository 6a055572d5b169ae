' Holds a form's loyalty state as fields: the client, coupon lists, order total, coupon flags,
' accept and cancel flags, and paired background and text colours for accepted and rejected
' states.
Imports CapaDatos
Imports CapaDatosProcesos.Loyalty.Models
Imports FormsBackOffice
Imports Infragistics.Win.UltraWinEditors

Public Class LoyaltyAdhocClientForm
    Dim _Motivo As Decimal
    Dim _Deplegable As String
    Dim _Cupon As String
    Dim _AplicarFidelizacion As Boolean
    Dim _Cliente As Cliente
    Dim _ListaCupones As List(Of Cupon)
    Dim _TotalComandaNumero As Decimal
    Dim _EsPlatoCupon As Boolean
    Dim _CuponesDisponiblesEnComanda As List(Of Cupon)
    Dim _CuponSeleccionado As Boolean
    Dim _CuponesNoValidos As Boolean
    Dim _TieneCuponesDto As Boolean
    ''' <summary>
    ''' Light green background; each CType to Byte limits a channel to 0–255 before CInt widens it
    ''' for FromArgb.
    ''' </summary>
    Private ReadOnly BgColorAceptado As Color = Color.FromArgb(CInt(CType(221, Byte)), CInt(CType(249, Byte)), CInt(CType(206, Byte)))
    ''' <summary>
    ''' Light red background, paired with the Firebrick text colour.
    ''' </summary>
    Private ReadOnly BgColorNoAceptado As Color = Color.FromArgb(CInt(CType(250, Byte)), CInt(CType(217, Byte)), CInt(CType(217, Byte)))

    Private ReadOnly fgColorAceptado As Color = Color.Green
    Private ReadOnly fgColorNoAceptado As Color = Color.Firebrick
    Private ReadOnly BgColorPendiente As Color
    Private ReadOnly fgColorPendiente As Color
    Private Aceptar As Boolean
    Private Cancelar As Boolean
    Private ClienteEncontrado As Boolean

End Class
