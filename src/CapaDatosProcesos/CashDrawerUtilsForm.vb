' Declares a class holding only private fields: one Decimal, two strings and boolean flags, with
' no methods reading or setting them.
Imports ControlFiscal
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos

Public Class CashDrawerUtilsForm
    ''' <summary>
    ''' Until assigned, the Decimal is 0 and the strings are Nothing.
    ''' </summary>
    Private montoDevolucion As Decimal
    Private textoBotonCambio As String
    Private textoBotonDevolucion As String
    ''' <summary>
    ''' Each boolean flag starts as False.
    ''' </summary>
    Private cobrarDeAgVademecum As Boolean
    Private cobrarDeAgGesac As Boolean
    Private cambiarDatosCopago As Boolean
    Private tieneDroguero As Boolean
    Private mostrarPrecioGesac As Boolean
    Private permitirModificarOrdenCopagoPrescripcion As Boolean
    Private cajonInicializado As Boolean

End Class
