' Declares only class-level fields: a typed tax registry table, one row of that table, a string
' paired with a Graphics object, two more strings and a flag.
Imports CapaDatos
Imports CapaUtil
Imports ControlFiscal
Imports ControlFiscal.FiscalCore.ModeloRegistroFiscal
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Newtonsoft.Json

Public Class FiscalCoreShipmentConsole

    Dim Grid_Registros As DsControlFiscalCore.CFCoreTaxRegistryDataTable

    Dim mCadenaQR As String
    Dim mGenerador As System.Drawing.Graphics


    ''' <summary>
    ''' Like the other reference fields, this row is Nothing until some member assigns it.
    ''' </summary>
    Dim rw_SeleccionadoEnviar As DsControlFiscalCore.CFCoreTaxRegistryRow

    Dim RutaZip As String

    Dim IdEmisor As String

    Dim ser_Req As Boolean

End Class
