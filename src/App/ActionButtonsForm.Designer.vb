Partial Class ActionButtonsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerida por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Private WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondButton As CapaUtil.TellaNoBotonSinFoco
    Private WithEvents FourthButton As CapaUtil.TellaNoBotonSinFoco
    Private WithEvents FifthButton As CapaUtil.TellaNoBotonSinFoco
    Private WithEvents SixthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ThirdButton As CapaUtil.TellaNoBotonSinFoco
End Class
