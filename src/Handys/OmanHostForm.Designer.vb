<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OmanHostForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OmanControl As AxEldaTor.AxOman
End Class
