Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PieChartDialog2
#Region " Código generado por el Diseñador de Windows Forms "

    'requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OptionsList As System.Windows.Forms.ListBox
    Friend WithEvents ActionButton As TellaNoBotonSinFoco
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
#End Region

End Class
