' Declares per-instance state for the points inquiry form: decimal amounts and point totals, a
' customer code string, and Boolean flags alongside them.
Imports CapaUtil
Imports System.Windows.Forms
Imports CapaRecursos
Imports CapaUtil.EscritorColor
Imports CapaUtil.zFormatStr

Partial Public Class PointsInquiryForm

    ''' <summary>
    ''' Decimal fields start at zero and Boolean fields at False until assigned.
    ''' </summary>
    Dim mImporteDeLasVentasDelCliente_Mia As Decimal
    Dim mImporteComanda As Decimal
    Dim mImportePuntos As Decimal
    Dim mImportePuntosEquivalents As Decimal
    Dim mHayCliente As Boolean
    Dim mCodCliente As String
    Dim mPuntos As Decimal
    Dim mEquivalencia As Decimal

    Dim mHayEquivalencia As Boolean
    Dim mPuntosDisponibles As Decimal
    Dim mHayPuntosDisponibles As Boolean
    Dim mImporteDeLasVentasDelCliente_Vtas As Decimal
End Class
