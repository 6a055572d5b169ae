Partial Class DocumentFilterForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SecondClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ThirdClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FourthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FifthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SixthLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ValueLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DocumentGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SecondaryNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentDataSet As CapaDatos.DsDocumentos

End Class
