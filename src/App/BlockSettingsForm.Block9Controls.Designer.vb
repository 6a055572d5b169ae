Partial Class BlockSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents CampoB9TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CampoA9TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Separador9TellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SeparatorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SeparatorStartLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorEndLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorStepLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorNameLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Posicion9TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents FinB9TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IniB9TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinA9TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WidthNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents OffsetLabel As System.Windows.Forms.Label
    Friend WithEvents LengthLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents FilePathTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FileBrowseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label128 As System.Windows.Forms.Label
End Class
