''' <summary>
''' Its only member is a private DsConfig_Webhooks data set.
''' </summary>
Public Class WebhookSender
#Region " --- Miembros ---"
  Private _DsConfig_Webhooks As CapaDatos.DsConfig_Webhooks
#End Region

End Class
