<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextEntryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstActionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SecondActionButton As CapaUtil.TellaNoBotonSinFoco
End Class
