<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtraOptionsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents ActionButton As CapaRecursos.BotonNaranja
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
End Class
