Partial Class ImportSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents TopHintLabel As System.Windows.Forms.Label
    Friend WithEvents FileHintLabel As System.Windows.Forms.Label
    Friend WithEvents CodeHintLabel As System.Windows.Forms.Label
    Friend WithEvents SectionHintLabel As System.Windows.Forms.Label
    Friend WithEvents ValueHintLabel As System.Windows.Forms.Label
    Friend WithEvents ProviderHintLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StockCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents InventoryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents InventoryEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SupplierSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProductCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PriceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PosArticleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SellableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MinMaxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MinMaxCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ZoneSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZoneLabel As System.Windows.Forms.Label
    Friend WithEvents ZoneGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ZoneCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ClientGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ClientCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReceiptCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReceiptSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TaxCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ZonesTextEditor As CapaUtil.TellaNoEditorTexto
End Class
