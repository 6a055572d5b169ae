Option Strict On
Option Explicit On

Imports CapaUtil
Imports Traducs.Traducs

''' <summary>
''' Checks of the serial numbers a stock line moves, against the movements of each number
''' (NSerie_Lineas: Signo +1 when the unit comes in, -1 when it goes out).
''' </summary>
Public NotInheritable Class SerialNumberValidator

    Private Sub New()
    End Sub

    ''' <summary>
    ''' The units of serial number Numero of Articulo in stock now (the sum of its movements).
    ''' </summary>
    Public Shared Function UnidadesEnStock(ByVal Articulo As Decimal, ByVal Numero As String) As Decimal
        Dim Ta As New zTableAdapter
        Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT SUM(ISNULL(Signo, 0)) FROM NSerie_Lineas WHERE Articulo = @Articulo AND N_Serie = @Numero",
                                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", Articulo), New SqlClient.SqlParameter("@Numero", Numero)})
        If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0D
        Return Convert.ToDecimal(Valor)
    End Function

    ''' <summary>
    ''' Checks the serial number of a stock line (columns Cod_Articulo, N_Serie, UdsCoef): a unit
    ''' that comes in (UdsCoef 1) must not be in stock already, one that goes out (-1) must be in
    ''' stock. SoloFormato: only that the number is given. "" or the error.
    ''' </summary>
    Public Shared Function ValidarNumeroSerie(ByVal Linea As DataRow, ByVal SoloFormato As Boolean) As String
        If Linea Is Nothing Then Return ""
        Dim Numero As String = If(IsDBNull(Linea("N_Serie")), "", CStr(Linea("N_Serie")).Trim())
        If Numero = "" Then Return Traduc(8683)
        If SoloFormato OrElse IsDBNull(Linea("Cod_Articulo")) Then Return ""
        Dim Articulo As Decimal = Convert.ToDecimal(Linea("Cod_Articulo"))
        Dim Sentido As Decimal = If(IsDBNull(Linea("UdsCoef")), 0D, Convert.ToDecimal(Linea("UdsCoef")))
        Dim EnStock As Decimal = UnidadesEnStock(Articulo, Numero)
        If Sentido > 0 AndAlso EnStock > 0 Then Return String.Format("{0}: {1}", Traduc(8682), Numero)
        If Sentido < 0 AndAlso EnStock <= 0 Then Return String.Format("{0}: {1}", Traduc(5715), Numero)
        Return ""
    End Function

End Class
