Imports Infragistics.Win.UltraWinMaskedEdit
Imports Microsoft.VisualBasic.CompilerServices
Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports FormsBasicos
Imports CapaDatos_Gestion
Imports Infragistics.Win

Partial Class DocumentCalculatorForm
    Inherits FormBaseVisual

    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstActionButton As TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SecondActionButton As TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ThirdActionButton As TellaNoBotonClick
    Friend WithEvents FirstLabelFormat As TellaNoLabelFormat
    Friend WithEvents Label2 As Label
    Friend WithEvents FourthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As Label
    Friend WithEvents OptionCheckBox As CheckBox
    Friend WithEvents FifthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ThirdLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FirstValueLabel As Label
    Friend WithEvents SixthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondValueLabel As Label
    Friend WithEvents SeventhActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FourthLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As Label
    Friend WithEvents FirstNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainCalculator As CapaUtil.zCalculadora
    Friend WithEvents FirstTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SecondTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ThirdTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FourthTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FifthTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SixthTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SeventhTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents MiddlePanel As Panel
    Friend WithEvents EighthActionButton As TellaNoBotonClick
    Friend WithEvents FirstInputBox As TextBox
    Friend WithEvents ThirdValueLabel As Label
    Friend WithEvents NinthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondInputBox As TextBox
    Friend WithEvents ThirdNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DocumentData As CapaDatos.DsDocumentos
    Friend WithEvents TenthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EleventhActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TwelfthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ThirteenthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DocumentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FourthValueLabel As System.Windows.Forms.Label
    Friend WithEvents FifthValueLabel As System.Windows.Forms.Label
    Friend WithEvents FourteenthActionButton As TellaNoBotonClick
    Friend WithEvents LowerPanel As Panel
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents SixthValueLabel As Label
    Friend WithEvents SeventhValueLabel As Label
    Friend WithEvents FifthLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SixthLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SidePanel As Panel
    Friend WithEvents SecondOptionCheckBox As CheckBox
    Friend WithEvents EighthTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FifteenthActionButton As TellaNoBotonClick
    Friend WithEvents EighthValueLabel As Label
End Class
