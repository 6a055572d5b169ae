''' <summary>
''' Routes display output to a Dibal scale through HAL_BalanzaDibalScaleConnector: the base gets no
''' printer row, and both display widths are fixed at 20 columns. Clearing, article, weighed-article
''' and courtesy calls do nothing. Void and return send the uppercased literal, the article, and a
''' units, price and amount line joined by double spaces to MensajeDisplay, then call
''' BalanzaPC_Desbloquear(False). Totals forward both lines with an empty third line.
''' </summary>
Public Class HAL_DisplayDibalScaleConnector
    Inherits HAL_DisplayRS

    Dim mBalanza As HAL_BalanzaDibalScaleConnector

    Public Sub New(drImpresora As DataRow, xBalanza As HAL_BalanzaDibalScaleConnector)
        MyBase.New(Nothing)
        mBalanza = xBalanza
        mAnchoDisplay = 20
        mAnchoDisplay2 = 20
    End Sub

    Public Overrides Sub Borrar()
    End Sub
    Public Overrides Sub TxtArticulo(ByVal Linea1 As String, ByVal Linea2 As String)
    End Sub

    Public Overrides Sub TxtArticuloPeso(ByVal Linea1 As String, ByVal Linea2 As String)
    End Sub

    Public Overrides Sub TxtAnulacion(LineaArticuloImporte As String, LineaSubtotal As String, Articulo As String, Unidades As String, Precio As String, Importe As String)
        mBalanza.MensajeDisplay(sAnulacion, Articulo, Unidades & "  " & Precio & "  " & Importe)
        mBalanza.BalanzaPC_Desbloquear(False)
    End Sub

    Public Overrides Sub TxtDevolucion(Articulo As String, Unidades As String, Precio As String, Importe As String)
        mBalanza.MensajeDisplay(sDevolucion, Articulo, Unidades & "  " & Precio & "  " & Importe)
        mBalanza.BalanzaPC_Desbloquear(False)
    End Sub
    Public Overrides Sub TxtMensajeCortesia(Linea1 As String, Linea2 As String)
    End Sub

    Public Overrides Sub TxtTotal(ByVal Linea1 As String, ByVal Linea2 As String)
        mBalanza.MensajeDisplay(Linea1, Linea2, "")
    End Sub

    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property
End Class
