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
    ''' Members run from -2 to 8. An unassigned _kind holds 0, which is qOK.
    ''' </summary>
    Public Enum DetailedSalesExportKind As Integer
        ErrorBD = -2
        SinDatos = -1
        qOK = 0
        Error_fecha_inicio = 1
        Error_fecha_fin = 2
        Error_rangos = 3
        Error_terminal_inicio = 4
        Error_terminal_fin = 5
        Error_rangos_terminal = 6
        DetailedSalesExportKindSeven = 7
        DetailedSalesExportKindEight = 8
    End Enum

    Public Sub New(ByVal kind As DetailedSalesExportKind)
        _kind = kind
    End Sub

    ''' <summary>
    ''' An export that holds its articles has the status qOK.
    ''' </summary>
    Public Sub New(ByVal detailedSales As DsConfigExport.DtArticulosDesglosadosDataTable)
        _kind = DetailedSalesExportKind.qOK
        _detailedSalesTable = detailedSales
    End Sub

    Public Function GetStatus() As DetailedSalesExportKind Implements IResultSet(Of DetailedSalesExportKind, DsConfigExport.DtArticulosDesglosadosDataTable).GetStatus
        Return _kind
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of DetailedSalesExportKind, DsConfigExport.DtArticulosDesglosadosDataTable).GetMessage
        Return _kind.ToString()
    End Function

    Public Function GetData() As DsConfigExport.DtArticulosDesglosadosDataTable Implements IResultSet(Of DetailedSalesExportKind, DsConfigExport.DtArticulosDesglosadosDataTable).GetData
        Return _detailedSalesTable
    End Function

    ''' <summary>
    ''' One sale per exported article (code, description, units); an export that failed leaves
    ''' the list empty and its status in ErrorMessage.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputExportDetailedSales) Implements IRequestHandler(Of wsOutputExportDetailedSales).FillDocuments
        output.ErrorMessage = GetErrorText()
        output.Sales = New List(Of DetailedSale)
        If _detailedSalesTable Is Nothing Then Exit Sub
        For Each row As DsConfigExport.DtArticulosDesglosadosRow In _detailedSalesTable.Select
            output.Sales.Add(New DetailedSale With {.Code = row.PLU, .Description = If(row.IsNull("Descripcion"), "", row.Descripcion), .Units = If(row.IsNull("Uds"), 0D, row.Uds)})
        Next
    End Sub

    ''' <summary>
    ''' The status as a number of ErrorMessages.ErrorCode (0 when the export went through).
    ''' </summary>
    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of wsOutputExportDetailedSales).GetErrorCode
        Return CType(CInt(_kind), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of wsOutputExportDetailedSales).GetErrorText
        Return If(_kind = DetailedSalesExportKind.qOK, "", GetMessage())
    End Function
End Class
