''' <summary>
''' Sends display text to the screen of the scale object it receives. It reuses HAL_DisplayRS
''' formatting at fixed widths of 18 and 16, but every hook except TxtTotal is empty. As a result
''' only totals and subtotals (subtotals go through TxtTotal) reach the scale through
''' MensajeDisplay, and Borrar reinitialises the scale display.
''' </summary>
Public Class HAL_Display_Epelsa
    Inherits HAL_DisplayRS
    Private mBalanza As HAL_BalanzaEpelsa

    Public Sub New(ByVal drImpresora As DataRow, ByVal xBalanza As HAL_BalanzaEpelsa)
        ' The base receives Nothing, so no control characters or printer assignment are loaded,
        ' and drImpresora is never read. The widths are set right after.
        MyBase.New(Nothing)
        mBalanza = xBalanza

        Me.mAnchoDisplay = 18
        Me.mAnchoDisplay2 = 16
    End Sub

    Public Overrides Sub Borrar()
        mBalanza.BalanzaPC_InicializarDisplayBalanza()
    End Sub

    Public Overrides Sub TxtArticulo(ByVal Linea1 As String, ByVal Linea2 As String)

    End Sub

    Public Overrides Sub TxtArticuloPeso(ByVal Linea1 As String, ByVal Linea2 As String)

    End Sub


    Public Overrides Sub TxtAnulacion(LineaArticuloImporte As String, LineaSubtotal As String, LineaArticulo As String, Unidades As String, Precio As String, Importe As String)

    End Sub

    Public Overrides Sub TxtDevolucion(Articulo As String, Unidades As String, Precio As String, Importe As String)

    End Sub

    Public Overrides Sub TxtMensajeCortesia(ByVal Linea1 As String, ByVal Linea2 As String)

    End Sub

    Public Overrides Sub TxtTotal(ByVal Linea1 As String, ByVal Linea2 As String)
        mBalanza.MensajeDisplay(Linea1, Linea2)
    End Sub

    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property
End Class
