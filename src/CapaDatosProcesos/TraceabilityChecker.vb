Imports CapaUtil

''' <summary>
''' The lots of traceable articles (Lotes_Lineas) and their stock by warehouse (StockLotes_Lineas):
''' the generic lot of lines sold without one, whether a lot exists and is active, and the units a
''' lot holds.
''' </summary>
Public Class TraceabilityChecker

    ''' <summary>
    ''' The lot of traceable lines that come from the sale terminal with no lot of their own.
    ''' </summary>
    Public Const LoteGenerico As String = "GENERICO"

    Private Shared Function Parametros(ByVal Articulo As Decimal, ByVal Lote As String) As List(Of SqlClient.SqlParameter)
        Return New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", Articulo), New SqlClient.SqlParameter("@Lote", If(Lote, "").Trim())}
    End Function

    ''' <summary>
    ''' True when the lot of the article exists.
    ''' </summary>
    Public Shared Function BuscarLoteEnMemoria(ByVal Articulo As Decimal, ByVal Lote As String) As Boolean
        Using Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Lotes_Lineas WHERE Articulo = @Articulo AND Lote = @Lote", Parametros(Articulo, Lote))
            Return Valor IsNot Nothing AndAlso Not IsDBNull(Valor) AndAlso CInt(Valor) > 0
        End Using
    End Function

    ''' <summary>
    ''' True when the lot of the article exists and is active.
    ''' </summary>
    Public Shared Function LoteActivo(ByVal Articulo As Decimal, ByVal Lote As String) As Boolean
        Using Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Lotes_Lineas WHERE Articulo = @Articulo AND Lote = @Lote AND (Activo = 1 OR Activo IS NULL)", Parametros(Articulo, Lote))
            Return Valor IsNot Nothing AndAlso Not IsDBNull(Valor) AndAlso CInt(Valor) > 0
        End Using
    End Function

    ''' <summary>
    ''' The units of the lot in a warehouse (0 when it has none).
    ''' </summary>
    Public Shared Function UnidadesEnLote(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal Lote As String) As Decimal
        Dim Lista As List(Of SqlClient.SqlParameter) = Parametros(Articulo, Lote)
        Lista.Add(New SqlClient.SqlParameter("@Almacen", Almacen))
        Using Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT SUM(UdsStock) FROM StockLotes_Lineas WHERE Articulo = @Articulo AND Lote = @Lote AND Almacen = @Almacen", Lista)
            If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
            Return CDec(Valor)
        End Using
    End Function

End Class

''' <summary>
''' A lot of an article read to check it exists where it is used.
''' </summary>
Public Class LotRepository

    Public Articulo As Decimal
    Public Lote As String = ""
    Public Almacen As Decimal
    Public Unidades As Decimal

    ''' <summary>
    ''' Reads the lot of the article; the units are those the warehouse holds. False when the lot
    ''' does not exist.
    ''' </summary>
    Public Function Leer(ByVal Articulo As Decimal, ByVal Lote As String, ByVal Almacen As Decimal) As Boolean
        If Not TraceabilityChecker.BuscarLoteEnMemoria(Articulo, Lote) Then Return False
        Me.Articulo = Articulo
        Me.Lote = Lote
        Me.Almacen = Almacen
        Unidades = TraceabilityChecker.UnidadesEnLote(Articulo, Almacen, Lote)
        Return True
    End Function

End Class

''' <summary>
''' The cost of an article in a warehouse (Articulos_Stock: average cost PMC and last purchase
''' price UPC).
''' </summary>
Public Class CostCalculator

    Public Shared Sub GetCostes(ByVal Almacen As Decimal, ByVal Articulo As Decimal, ByRef PMC As Decimal, ByRef UPC As Decimal)
        PMC = 0
        UPC = 0
        Dim Tabla As New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "PMC, UPC", "Articulos_Stock", "Codigo = @Articulo AND Codigo_Almacen = @Almacen",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", Articulo), New SqlClient.SqlParameter("@Almacen", Almacen)}, "", True)
        End Using
        If Tabla.Rows.Count = 0 Then Return
        If Not IsDBNull(Tabla.Rows(0)("PMC")) Then PMC = CDec(Tabla.Rows(0)("PMC"))
        If Not IsDBNull(Tabla.Rows(0)("UPC")) Then UPC = CDec(Tabla.Rows(0)("UPC"))
    End Sub

End Class
