' Declares the form's private state: a FormasDePago data table, boolean flags, two integer
' positions and a string, with no logic.
Imports CapaDatos

Public Class FormTpvPagosComanda

#Region " Variables "

    Private TablaFormasDePago As DsParametrosTpv.FormasDePagoDataTable
    Private PagoNuevoCreado As Boolean = False
    Private SePuedeVolverPagoAtras As Boolean = False
    Private LineaPagoAtras As Integer
    Private LineaResumenPago As Integer
    Private TipoPagoDevolucion As String
    Private _EsJustEatSplit As Boolean
    ''' <summary>
    ''' Because this flag is Shared, every instance of the form sees one value, and setting it in
    ''' one instance changes it for all.
    ''' </summary>
    Private Shared _EsPagoSober As Boolean

#End Region

End Class
