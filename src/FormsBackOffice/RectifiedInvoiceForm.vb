' Holds the private state of a form class (a flag, document identifiers, a date, decimal amounts
' and one event-bound helper), with no methods here that read or write it.
Imports CapaUtil
Imports CapaRecursos


Imports CapaDatos_Comunicaciones
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatosProcesos
Imports CapaDatos_Stocks
Imports CapaDatos

Public Class RectifiedInvoiceForm

#Region "Variables privadas"

    Private FacturaBorrada As Boolean
    Private NumAlbaran As String
    Private fecha As DateTime
    Private importe As Decimal
    Private NumFactura As String
    Private serie As String
    Private recNum As Decimal
    Private rectificada As String
    Private AlcAux As Decimal
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class receive RecFoco's events, and moves those
    ''' handlers to each new instance assigned to the field.
    ''' </summary>
    Private WithEvents RecFoco As zClsFoco
#End Region

#Region "Propiedades Friend"
#End Region

#Region "Propiedades Privadas"
#End Region

#Region "Propiedades Publicas"
#End Region

End Class
