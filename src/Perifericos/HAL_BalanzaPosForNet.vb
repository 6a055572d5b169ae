Imports Traducs.Traducs

Public Class HAL_BalanzaPosForNet
  Inherits HAL_Balanza

  Protected WithEvents mScale As Microsoft.PointOfService.Scale

  Public Sub New(drBalanza As DataRow, xScale As Microsoft.PointOfService.Scale)

    mScale = xScale
    ' The scale is marked active before Open, and is marked inactive again if opening,
    ' claiming within 3000 ms or enabling fails.
    mBalanzaActiva = True
    AvisoPeso1kg = CBool(drBalanza("AvisarPeso1kg"))

    Try
      mScale.Open()
      If mScale.Claimed = False Then
        mScale.Claim(3000)
      End If
      mScale.DeviceEnabled = True
      mScale.AsyncMode = True
    Catch ex As Exception
      mBalanzaActiva = False
    End Try
  End Sub

  Public Overrides Sub BalanzaPC_PesoCero()
    Try
      mScale.ZeroScale()
    Catch ex As Exception
      LanzarMensaje(Traduc(3847) + vbCrLf + vbCrLf + ex.Message)
    End Try
  End Sub

End Class
