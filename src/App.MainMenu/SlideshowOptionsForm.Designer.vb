<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SlideshowOptionsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ActionButton As CapaRecursos.BotonNaranja
    Friend WithEvents FirstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents SpeedTrackBar As System.Windows.Forms.TrackBar
End Class
