' Declares a form class deriving from zFormBase that adds only three private fields of its own: a
' Boolean, a String and a SplashEspere.
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Stocks

Public Class StockEntryForm

    Inherits zFormBase

#Region "Constantes"

#End Region

#Region "Constructores"

#End Region

#Region "Variables"
    Private mIndicador As Boolean
    Private mValor As String
    Private mSplash As SplashEspere
#End Region

#Region "Propiedades"

#End Region

#Region "Métodos"

#End Region

#Region "Eventos"

#End Region

#Region "Hilos"

#End Region


End Class
