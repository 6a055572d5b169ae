Partial Class DocumentBrowserForm
    Inherits CapaUtil.FormBaseVisual

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonOpen As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonClose As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonPrint As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonFilter As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormatTitle As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelFormatTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents BindingSourceMain As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentsDataSet As CapaDatos.DsDocumentos
    Friend WithEvents BindingSourceDetail As System.Windows.Forms.BindingSource
    Friend WithEvents DsAlbaranesGestion As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents BindingSourceInvoices As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelAmount As System.Windows.Forms.Label
    Friend WithEvents LabelDescription As System.Windows.Forms.Label
    Friend WithEvents ButtonWithoutFocus As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabSelector As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents TabPageMain As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ltsCab As CapaUtil.TellaNoGrid
    Friend WithEvents ltsAlb As CapaUtil.TellaNoGrid
    Friend WithEvents ltsDoc As CapaUtil.TellaNoGrid
End Class
