<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValidatedPieForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Validator As System.Windows.Forms.ErrorProvider
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
End Class
