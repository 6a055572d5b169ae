<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class KeyboardTestForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _panelTop As System.Windows.Forms.Panel
    Friend WithEvents _labelFirst As System.Windows.Forms.Label
    Friend WithEvents _labelFormatFirst As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSecond As System.Windows.Forms.Label
    Friend WithEvents _labelThird As System.Windows.Forms.Label
    Friend WithEvents _labelFourth As System.Windows.Forms.Label
    Friend WithEvents _labelFormatSecond As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFifth As System.Windows.Forms.Label
    Friend WithEvents _labelSixth As System.Windows.Forms.Label
    Friend WithEvents _labelFormatThird As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelCaption4 As System.Windows.Forms.Label
    Friend WithEvents _labelFormatFourth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSeventh As System.Windows.Forms.Label
    Friend WithEvents _panelBottom As System.Windows.Forms.Panel
    Friend WithEvents _keyButton1 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton2 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton3 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton4 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton5 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton6 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton7 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton8 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton9 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton10 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton11 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton12 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton13 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton14 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton15 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton16 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton17 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton18 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton19 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton20 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton21 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton22 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton23 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton24 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton25 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton26 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton27 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton28 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton29 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton30 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton31 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton32 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton33 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton34 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton35 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton36 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton37 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton38 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton39 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton40 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton41 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton42 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton43 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton44 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton45 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton46 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton47 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton48 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton49 As CapaUtil.zLaTecla
    Friend WithEvents _keyButton50 As CapaUtil.zLaTecla
    Friend WithEvents _labelStatus As System.Windows.Forms.Label
    Friend WithEvents _editorCheck As CapaUtil.TellaNoEditorCheck
End Class
