<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PieChartForm
#Region " Código generado por el Diseñador de Windows Forms "

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ChartPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ActionButton As CapaUtil.TellaNoBotonSinFoco

#End Region
End Class
