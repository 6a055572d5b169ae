<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EmployeeImportForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolbarButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton5 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton6 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton7 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton8 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton9 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton10 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton11 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolbarButton12 As CapaUtil.TellaNoBotonClick

End Class
