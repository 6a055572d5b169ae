<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThumbnailPanelForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PreviewButton As CapaRecursos.BotonNaranja
    Friend WithEvents ThumbnailPanel As FlowLayoutPanel
    Friend WithEvents LogoPicture As PictureBox
    Friend WithEvents CaptionLabel As Label
End Class
