<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommandPanelForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FirstButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents EditorOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents SecondButtonClick As CapaUtil.TellaNoBotonClick
End Class
