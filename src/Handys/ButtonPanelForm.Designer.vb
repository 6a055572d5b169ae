<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButtonPanelForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstOrangeButton As CapaRecursos.BotonNaranja
    Friend WithEvents SecondOrangeButton As CapaRecursos.BotonNaranja
    Friend WithEvents ThirdOrangeButton As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents TitleLabel As Label
End Class
