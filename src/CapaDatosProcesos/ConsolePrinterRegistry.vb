' Registry of console printers, with one instance per integer key in a shared dictionary and a
' shared lock object; each instance keeps its printer table, kind and printer name.
Imports CapaDatos.DsImpresoras

Public Class ConsolePrinterRegistry

#Region "Variables, estructuras y enumeraciones"

    Private Shared ReadOnly _syncRoot As Object
    Private Shared ReadOnly _instances As Dictionary(Of Integer, ConsolePrinterRegistry)

    ' Estado del controlador.
    Private _printers As ImpresorasConsolaTPVDataTable
    Private _kind As ConsolePrinterRegistry.PrinterKind

    Private _printerName As String

    ''' <summary>
    ''' Receipt is 0, so a kind that has not been set reads as Receipt.
    ''' </summary>
    Public Enum PrinterKind
        Receipt = 0
        Label = 1
        Kitchen = 2
    End Enum
#End Region

End Class
