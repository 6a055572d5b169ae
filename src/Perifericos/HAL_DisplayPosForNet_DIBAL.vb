''' <summary>
''' Sends display output to a Dibal scale through HAL_BalanzaPosForNet_DIBAL, with the base built
''' without a printer row and the width fixed at 17 columns. Clearing and article calls do nothing.
''' Void and return pass the uppercased literal, the article, and a units, price and amount line to
''' MensajeDisplayVendedor with a width argument of 24. They send the same items separately to
''' MensajeDisplayAzul and then call BalanzaPC_Desbloquear, with True after a void and False after a
''' return. Courtesy and total messages go only to MensajeDisplayAzul.
''' </summary>
Public Class HAL_DisplayPosForNet_DIBAL
    Inherits HAL_DisplayRS

    Dim mBalanza As HAL_BalanzaPosForNet_DIBAL

    Public Sub New(drImpresora As DataRow, xBalanza As HAL_BalanzaPosForNet_DIBAL)
        MyBase.New(Nothing)
        mBalanza = xBalanza
        mAnchoDisplay = 17
    End Sub

    Public Overrides Sub Borrar()
    End Sub
    Public Overrides Sub TxtArticulo(ByVal Linea1 As String, ByVal Linea2 As String)
    End Sub

    Public Overrides Sub TxtArticuloPeso(ByVal Linea1 As String, ByVal Linea2 As String)
    End Sub

    Public Overrides Sub TxtAnulacion(LineaArticuloImporte As String, LineaSubtotal As String, LineaArticulo As String, Unidades As String, Precio As String, Importe As String)
        mBalanza.MensajeDisplayVendedor(sAnulacion, LineaArticulo, Unidades & "  " & Precio & "  " & Importe, 24)

        mBalanza.MensajeDisplayAzul(sAnulacion, LineaArticulo, Unidades, Precio, Importe)
        mBalanza.BalanzaPC_Desbloquear(True)
    End Sub

    Public Overrides Sub TxtDevolucion(Articulo As String, Unidades As String, Precio As String, Importe As String)
        mBalanza.MensajeDisplayVendedor(sDevolucion, Articulo, Unidades & "  " & Precio & "  " & Importe, 24)
        mBalanza.MensajeDisplayAzul(sDevolucion, Articulo, Unidades, Precio, Importe)
        mBalanza.BalanzaPC_Desbloquear(False)
    End Sub

    Public Overrides Sub TxtMensajeCortesia(Linea1 As String, Linea2 As String)
        mBalanza.MensajeDisplayAzul(Linea1, Linea2)
    End Sub

    Public Overrides Sub TxtTotal(ByVal Linea1 As String, ByVal Linea2 As String)
        mBalanza.MensajeDisplayAzul(Linea1, Linea2)
    End Sub

    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property
End Class
