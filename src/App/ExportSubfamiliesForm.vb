''' <summary>
''' Partial class; its designer part sets the base form and declares the controls.
''' </summary>
Public Class ExportSubfamiliesForm
    'Declaramos la clase para el control de foco
    Private FocusHandler As CapaUtil.zClsFoco
End Class
