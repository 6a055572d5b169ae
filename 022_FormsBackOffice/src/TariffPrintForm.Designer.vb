<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TariffPrintForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SelectionCombo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents PrintSetup As System.Windows.Forms.PrintDialog
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents AcceptButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents FromNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorCodigo
End Class
