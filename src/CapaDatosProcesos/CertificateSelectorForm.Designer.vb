<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CertificateSelectorForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents CertificatesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
End Class
