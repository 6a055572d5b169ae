Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaDatos

Partial Public Class DetailedSalesExport
    Implements IResultSet(Of DetailedSalesExport.DetailedSalesExportKind, DsConfigExport.DtArticulosDesglosadosDataTable), IRequestHandler(Of wsOutputExportDetailedSales)

    Private _kind As DetailedSalesExportKind
    ''' <summary>
    ''' The typed table from DsConfigExport starts as Nothing until it is assigned.
    ''' </summary>
    Protected _detailedSalesTable As DsConfigExport.DtArticulosDesglosadosDataTable

    ''' <summary>
    ''' Members run from -2 to 8. An unassigned _kind holds 0, which is DetailedSalesExportKindZero.
    ''' </summary>
    Public Enum DetailedSalesExportKind As Integer
        DetailedSalesExportKindNegativeTwo = -2
        DetailedSalesExportKindNegativeOne = -1
        DetailedSalesExportKindZero = 0
        DetailedSalesExportKindOne = 1
        DetailedSalesExportKindTwo = 2
        DetailedSalesExportKindThree = 3
        DetailedSalesExportKindFour = 4
        DetailedSalesExportKindFive = 5
        DetailedSalesExportKindSix = 6
        DetailedSalesExportKindSeven = 7
        DetailedSalesExportKindEight = 8
    End Enum
End Class
