<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubtitleMenuForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents ButtonsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SecondaryButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents TertiaryButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents QuaternaryButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents RefreshTimer As Timer
End Class
