<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FocuslessButtonForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DismissButton As CapaUtil.TellaNoBotonSinFoco
End Class
