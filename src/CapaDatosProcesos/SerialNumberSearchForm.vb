Imports System.Data.SqlClient
Imports CapaDatos_Stocks.DsNSerie
Imports CapaDatos

Partial Public Class SerialNumberSearchForm
    Private eventoBotonClicado As Boolean = False
    ''' <summary>
    ''' Both grids bind through the one SerialBindingSource to NSerie_Cabecera, so rows there appear
    ''' in both grids unless each is filtered separately.
    ''' </summary>
    Private Numeros_de_Serie_DT As NSerie_CabeceraDataTable
    Private NumerosDeSerie As List(Of String)
    Private AlbaranNuevoNumeroSeries As Decimal 'Este es el albarán nuevo que se crea
    Private AlbaranBusquedaNumeroSeries As Decimal 'Este es el albarán del numero de series ya existente que se utilizara para la busqueda de series 
    Private LineaNumeroSeries As Integer 'Es la linea del albaran AlbaranNuevoNumeroSeries
    Private ContadorLineas As Integer

    'CONTADOR PULSACION LECTOR CB,FORMATO PULSACION PISTOLAS LECTORAS
    Private WithEvents TimerMovimiento As System.Windows.Forms.Timer
    Dim CadenaAccesos As Boolean = False
    ''' <summary>
    ''' KeyPreview is on, so the form sees scanner keystrokes before the focused control.
    ''' </summary>
    Dim TeclaPulsada As Boolean = False
End Class
