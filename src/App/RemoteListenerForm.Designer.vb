<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RemoteListenerForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
