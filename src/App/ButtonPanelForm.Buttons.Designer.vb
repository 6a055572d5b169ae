Partial Class ButtonPanelForm

    Inherits CapaUtil.FormBaseVisualConPie

    Friend WithEvents SectionGroup1 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionCheckList1 As System.Windows.Forms.CheckedListBox

    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionCheckList2 As System.Windows.Forms.CheckedListBox

    Friend WithEvents EditorOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox

    Friend WithEvents ResultGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TermLineControl As CapaDatos_Comunicaciones.DsTermLineControl
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents SectionGroup5 As System.Windows.Forms.GroupBox

    Friend WithEvents EditorCheck1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SectionCheckList3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents SectionGroup6 As System.Windows.Forms.GroupBox

    Friend WithEvents EditorCheck2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SectionCheckList4 As System.Windows.Forms.CheckedListBox
    Friend WithEvents SectionGroup7 As System.Windows.Forms.GroupBox

    Friend WithEvents EditorCheck3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SectionCheckList5 As System.Windows.Forms.CheckedListBox
    Friend WithEvents SectionGroup8 As System.Windows.Forms.GroupBox

    Friend WithEvents EditorCheck4 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SectionCheckList6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents SectionGroup9 As System.Windows.Forms.GroupBox

    Friend WithEvents EditorCheck5 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SectionCheckList7 As System.Windows.Forms.CheckedListBox
    Friend WithEvents ActionButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton5 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton6 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton7 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton8 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton9 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton10 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton11 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton12 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton13 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton14 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton15 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton16 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton17 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton18 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton19 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton20 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton21 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton22 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TellaNoBotonSinFoco1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton23 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton24 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton25 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton26 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton27 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton28 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton29 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TellaNoBotonSinFoco3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton30 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton31 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton32 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton33 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton34 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton35 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton36 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton37 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton38 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton39 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton40 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton41 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton42 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton43 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton44 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton45 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton46 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton47 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton48 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton49 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton50 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton51 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton52 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton53 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton54 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton55 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton56 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton57 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton58 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton59 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton60 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton61 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton62 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton63 As CapaUtil.TellaNoBotonClick
End Class
