<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FolderPathForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PathLabel As System.Windows.Forms.Label
End Class
