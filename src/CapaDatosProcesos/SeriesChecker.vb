''' <summary>
''' Management series maintenance (Series: delivery notes, invoices and orders of the back office)
''' and the lookups on a series its callers make: whether it exists, is blocked for a kind of
''' document, includes VAT, and its default warehouse and print design.
''' </summary>
Public Class SeriesChecker
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsSeries.SeriesRow

    ''' <summary>
    ''' The kinds of sales document a series can be blocked for or print.
    ''' </summary>
    Public Enum TipoDoc
        Albaranes = 1
        Facturas = 2
    End Enum

    ''' <summary>
    ''' The date invoice due dates count from (Vencimientos_PorFechaFra_FechaOperacion).
    ''' </summary>
    Public Enum DateBasis
        EsFechaFactura = 0
        EsFechaOperacion = 1
    End Enum

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsSeries.SeriesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    ''' <summary>
    ''' The series, Nothing when it does not exist.
    ''' </summary>
    Public Shared Function GetSerie(ByVal Serie As String) As CapaDatos.DsSeries.SeriesRow
        If String.IsNullOrEmpty(Serie) Then Return Nothing
        Dim Tabla As New CapaDatos.DsSeries.SeriesDataTable
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(Tabla, "*", "Series", "Serie = @Serie", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie)}, "", True)
        End Using
        Return If(Tabla.Count > 0, Tabla(0), Nothing)
    End Function

    Public Shared Function SeriesExists(ByVal Serie As String) As Boolean
        Return GetSerie(Serie) IsNot Nothing
    End Function

    ''' <summary>
    ''' True when the series is blocked for sales documents of that kind.
    ''' </summary>
    Public Shared Function SerieBloqueada(ByVal Serie As String, ByVal Tipo As TipoDoc) As Boolean
        Dim Fila As CapaDatos.DsSeries.SeriesRow = GetSerie(Serie)
        If Fila Is Nothing Then Return False
        Dim Columna As String = If(Tipo = TipoDoc.Albaranes, "Serie_Bloqueada_Para_Albaranes_Venta", "Serie_Bloqueada_Para_Facturas_Venta")
        Return Not Fila.IsNull(Columna) AndAlso CBool(Fila(Columna))
    End Function

    ''' <summary>
    ''' True when the series is blocked for sales invoices.
    ''' </summary>
    Public Shared Function EsSerieBloqueadaFacturas(ByVal Serie As String) As Boolean
        Return SerieBloqueada(Serie, TipoDoc.Facturas)
    End Function

    ''' <summary>
    ''' True when the series' sales prices include VAT.
    ''' </summary>
    Public Shared Function EsSerieConIvaIncluido(ByVal Serie As String) As Boolean
        Dim Fila As CapaDatos.DsSeries.SeriesRow = GetSerie(Serie)
        Return Fila IsNot Nothing AndAlso Not Fila.IsNull("Iva_Incluidor_Venta") AndAlso Fila.Iva_Incluidor_Venta
    End Function

    ''' <summary>
    ''' The series' sales warehouse, 0 when it has none.
    ''' </summary>
    Public Shared Function GetAlmacenPorDefecto(ByVal Serie As String) As Decimal
        Dim Fila As CapaDatos.DsSeries.SeriesRow = GetSerie(Serie)
        If Fila Is Nothing OrElse Fila.IsNull("Almacen_Venta") Then Return 0D
        Return Fila.Almacen_Venta
    End Function

    ''' <summary>
    ''' The print design of the series for that kind of document, "" when it has none. The series
    ''' holds one design a kind, for Verifactu invoices too.
    ''' </summary>
    Public Shared Function ObtenerArchivoInforme(ByVal Serie As String, ByVal Tipo As TipoDoc, ByVal Verifactu As Boolean) As String
        Dim Fila As CapaDatos.DsSeries.SeriesRow = GetSerie(Serie)
        If Fila Is Nothing Then Return ""
        Dim Columna As String = If(Tipo = TipoDoc.Albaranes, "Disenyos_Albaranes_Venta", "Disenyos_Facturas_Venta")
        If Fila.IsNull(Columna) Then Return ""
        Return CStr(Fila(Columna)).Trim
    End Function

End Class
