<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ValueEntryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EntryPanel As System.Windows.Forms.Panel
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DismissButton As CapaUtil.TellaNoBotonSinFoco
#Region "Declaraciones"
    Friend WithEvents TitleLabelControl As System.Windows.Forms.Label
    Friend WithEvents UnitLabelControl As System.Windows.Forms.Label
#End Region
End Class
