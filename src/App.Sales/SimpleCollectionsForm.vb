' Holds only the private state of a partial form built on CapaUtil.FormBaseVisualConPie, with
' fields and no logic.
Imports System.Data.SqlClient
Imports CapaUtil
Imports CapaDatosProcesos
Imports CapaDatos
Imports CapaRecursos
Imports CapaDatos_Stocks

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid


Partial Public Class SimpleCollectionsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ' atributos de la venta
    Private wRegCabecera As DsDocumentos.Documentos_CabeceraRow
    ''' <summary>
    ''' Series, date, number and amount are stored apart from the header row above.
    ''' </summary>
    Private wSerieFactura As Integer
    Private wFechaFactura As Date
    Private wNumeroFactura As Integer
    Private wImporteFactura As Decimal

    Private wLineaTarjeta As DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow

    ' atributos para la impresora
    Private wImpresora As CapaDatos.DsImpresoras.ImpresorasRow

    ''' <summary>
    ''' These flags start as False until assigned.
    ''' </summary>
    Private wSalirSinCobro As Boolean
    Private wAceptarVentaPagada As Boolean
    Private wHuboCobro As Boolean

    ''' <summary>
    ''' Typed as Object, so any value fits, and using it needs a cast or late binding.
    ''' </summary>
    Private wEnlacePagina As Object
    Private wUsuarioCobraAplazadas As Boolean
    Private wImportePagado As Decimal
    Private wRegistroFPSeleccionado As DsParametrosTpv.FormasDePagoRow

    ''' <summary>
    ''' The table and grid row start as Nothing, and wLinea starts at zero.
    ''' </summary>
    Private wdtLineas As DataTable
    Private RowTotales As UltraGridRow
    Private wLinea As Integer

End Class
