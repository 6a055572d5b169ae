<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerForm2
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents ActionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat

    Private WithEvents ClienteProsegur As Perifericos.CajonAutomatico.Prosegur.ClienteProsegurAsync
End Class
