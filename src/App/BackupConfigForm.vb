''' <summary>
''' Form inheriting CapaUtil.FormBaseVisualConPie, adding only a private Boolean field.
''' </summary>
Public Class BackupConfigForm
    Inherits CapaUtil.FormBaseVisualConPie

    Dim isConfigured As Boolean

End Class
