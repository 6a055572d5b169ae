Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors

Partial Class AndroidConfigForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents TabSelector As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As UltraTabPageControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents SearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton3 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton5 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton6 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton7 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton8 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButton9 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel3 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel4 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel5 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel6 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel7 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel8 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabel9 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SectionGroupBox1 As GroupBox
    Friend WithEvents SectionGroupBox2 As GroupBox
    Friend WithEvents SearchButton10 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel10 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButton11 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel11 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButton12 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel12 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents AssociatedLabel13 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButton13 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel14 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButton14 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel15 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButton15 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel16 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButton16 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabel17 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButton17 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ActionButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents StatusLabel1 As Label
    Friend WithEvents StatusLabel2 As Label
    Friend WithEvents StatusLabel3 As Label
    Friend WithEvents StatusLabel4 As Label
    Friend WithEvents StatusLabel5 As Label
    Friend WithEvents StatusLabel6 As Label
    Friend WithEvents StatusLabel7 As Label
    Friend WithEvents StatusLabel8 As Label
    Friend WithEvents StatusLabel9 As Label
    Friend WithEvents ActionButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents StatusLabel10 As Label
    Friend WithEvents StatusLabel11 As Label
    Friend WithEvents StatusLabel12 As Label
    Friend WithEvents StatusLabel13 As Label
    Friend WithEvents StatusLabel14 As Label
    Friend WithEvents ConfigBindingSource2 As BindingSource
    Friend WithEvents ConfigDataSet2 As CapaDatos.DsConfigAndroid
    Friend WithEvents IP_Handy1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy9 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy8 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy7 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy6 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IP_Handy2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Grupo_Obligatorio2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Grupo_Obligatorio1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalLabel As Label
    Friend WithEvents StatusLabel15 As Label
    Friend WithEvents TerminalBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Puerto_Escucha As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Grupo_Obligatorio9 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Grupo_Obligatorio8 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Grupo_Obligatorio7 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Grupo_Obligatorio6 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Grupo_Obligatorio5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Grupo_Obligatorio4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Grupo_Obligatorio3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Camarero_Obligatorio1 As CapaUtil.TellaNoEditorNumerico
End Class
