<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EditorOptionsForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents ButtonConfirm As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelFooter As System.Windows.Forms.Panel
    Friend WithEvents EditorOptions As CapaUtil.TellaNoEditorOption
End Class
