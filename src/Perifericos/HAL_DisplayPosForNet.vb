' Drives a POS for .NET LineDisplay. The constructor opens the device, claims it with a 3-second
' timeout if it isn't already claimed, enables it, and then takes the display width from its
' Columns. Article, weighed-article, courtesy and total lines all go through ImprimirDisplayPFN,
' which clears the screen and writes each line at column 0 of rows 0 and 1. A void shows only the
' subtotal, on the second row.
Imports Microsoft.PointOfService

Public Class HAL_DisplayPosForNet
    Inherits HAL_DisplayRS


    Private mDisplay As LineDisplay

    Public Sub New(drImpresora As DataRow, ByVal xDisplay As LineDisplay)
        MyBase.New(drImpresora)
        mDisplay = xDisplay
        With mDisplay
            .Open()
            If Not .Claimed Then .Claim(3000)
            .DeviceEnabled = True
        End With
        mAnchoDisplay = mDisplay.Columns
    End Sub

    Public Overrides Sub Borrar()
        mDisplay.ClearText()
    End Sub

    Public Overrides Sub TxtArticulo(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayPFN(Linea1, Linea2)
    End Sub

    Public Overrides Sub TxtArticuloPeso(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayPFN(Linea1, Linea2)
    End Sub

    Public Overrides Sub TxtAnulacion(LineaArticuloImporte As String, LineaSubtotal As String, LineaArticulo As String, Unidades As String, Precio As String, Importe As String)
        ImprimirDisplayPFN("", LineaSubtotal)
    End Sub

    Public Overrides Sub TxtMensajeCortesia(Linea1 As String, Linea2 As String)
        ImprimirDisplayPFN(Linea1, Linea2)
    End Sub


    Public Overrides Sub TxtTotal(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayPFN(Linea1, Linea2)
    End Sub

    Protected Sub ImprimirDisplayPFN(ByVal Linea1 As String, ByVal Linea2 As String)
        ' With a width of zero nothing is cleared or written, so the display keeps its previous
        ' text.
        If mAnchoDisplay > 0 Then
            With mDisplay
                .ClearText()
                .DisplayTextAt(0, 0, Linea1)
                .DisplayTextAt(1, 0, Linea2)
            End With
        End If
    End Sub

    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property
End Class
