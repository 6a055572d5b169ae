Option Strict On
''' <summary>
''' Both partial parts name the base form; they must match or the class won't compile.
''' </summary>
Public Class PaymentCollectionForm2
    Inherits CapaUtil.FormBaseVisualConPie

    Private importe_Aplazado As Decimal
    Private pendiente_Aplazado As Decimal
    ''' <summary>
    ''' Declared Object, so Option Strict On forces explicit casts.
    ''' </summary>
    Private código_Forma_Pago As Object
    Private aplazado As Boolean
    Private pagos As Decimal

    'Tabla con las formas de pago asociadas a este cobro
    Private dtFPagos As CapaDatos.DsDocumentos.Documentos_PagosDataTable
    Private FilaSeleccionada As Integer ' Fila seleccionada del grid
    Dim rowFPago As Infragistics.Win.UltraWinGrid.UltraGridRow ' Row seleccionado del grid.
    Private pendiente As Decimal 'Pendiente de cobro de la factura
    Private últimoPLanCobro As System.DateTime 'Fecha limite tras el ultimo cobro del plan o del 1er vencimiento 
    Private importeUltimoVencimiento As Decimal 'Importe del ultimo vencimiento
End Class
