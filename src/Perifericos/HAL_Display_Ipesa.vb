''' <summary>
''' Display shown on the screen of the scale object it receives, with widths 18 and 16. The text
''' hooks are empty and Borrar reinitialises the scale display. Total is overridden directly and
''' sends the concept plus a Decimal to MensajeDisplayTotal, while Subtotal still goes through the
''' base TxtTotal and so through ImprimirDisplayStandard.
''' </summary>
Public Class HAL_Display_Ipesa
    Inherits HAL_DisplayRS
    Private mBalanza As HAL_BalanzaIpesa

    Public Sub New(ByVal drImpresora As DataRow, ByVal xBalanza As HAL_BalanzaIpesa)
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

    ''' <summary>
    ''' TryParse leaves num at 0 on failure, so an unparseable total is sent as 0. Parsing follows
    ''' the current culture, and Cambio is ignored.
    ''' </summary>
    Public Overrides Sub Total(ByVal ConceptoTotal As String, ByVal Total As String, ByVal Cambio As String)
        Dim num As Decimal = Nothing
        Decimal.TryParse(Total, num)
        mBalanza.MensajeDisplayTotal(ConceptoTotal, num)
    End Sub


    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property
End Class
