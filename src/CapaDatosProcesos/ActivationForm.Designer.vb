<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ActivationForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
End Class
