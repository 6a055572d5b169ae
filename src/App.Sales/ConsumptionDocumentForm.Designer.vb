Partial Class ConsumptionDocumentForm
    Inherits CapaUtil.FormBaseVisualConPie

    Friend WithEvents ContentPanel As Panel
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CloseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TitleLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FooterPanel As Panel
    Friend WithEvents FirstLabel As Label
    Friend WithEvents SecondLabel As Label
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FourthLabel As Label
    Friend WithEvents FifthLabel As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents StatusLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StatusLabel As Label
    Friend WithEvents PathLabel As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents SizeLabel As Label
    Friend WithEvents DocumentBindingSource As BindingSource
    Friend WithEvents Documents As CapaDatos.DsDocumentos
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents DateLabel As Label
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
End Class
