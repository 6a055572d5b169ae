' Declares the control and component fields of a Windows Forms screen built on CapaUtil.zFormBase,
' as the designer-maintained half of a partial class. Most fields form parallel series numbered
' one to nine: a maintenance button, a search button, a zPLU selector, a TellaNoGrid and a grid
' caption label for each index. A TellaNoPestanya tab control has ten Infragistics
' UltraTabPageControl pages and a shared-controls page. Around these sit editors for a code and a
' description, numeric editors, a toolstrip with a drop-down menu, and a large set of focus-less
' buttons. A private TellaNoGrid array, not declared WithEvents, sits beside them to hold grid
' references for access by index.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MenuDefinitionForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Typed dataset from CapaDatos. It and every field below it except _gridArray are declared
    ''' Friend WithEvents. Any Handles clause naming such a field binds to whatever instance the
    ''' field currently holds, so assigning a new object moves those handlers to it, and renaming
    ''' the field breaks each Handles clause that refers to it.
    ''' </summary>
    Friend WithEvents _menuDefinitionData As CapaDatos.DsDefinicionMenu
    ''' <summary>
    ''' The nine numbered numeric editors and _level1Editor share one type. These declarations don't
    ''' tie a numbered editor to any label or data column, so check the layout before assuming that
    ''' _numericEditorN pairs with a same-numbered label.
    ''' </summary>
    Friend WithEvents _numericEditor1 As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Text editor for the description; _descriptionLabel, declared further down, matches it by
    ''' name.
    ''' </summary>
    Friend WithEvents _descriptionTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _numericEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _level1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor6 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor7 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor8 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor9 As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Standard WinForms BindingSource. It can sit between a data source such as the dataset above
    ''' and bound controls, and changing its DataSource or DataMember rebinds every control attached
    ''' to it.
    ''' </summary>
    Friend WithEvents _gridBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Maintenance and search buttons come in nine numbered pairs, each pair declared one after the
    ''' other. The digit is the only link shown between pair n, zPLU selector n, grid n and caption
    ''' label n, so adding a slot means extending each series together.
    ''' </summary>
    Friend WithEvents _maintenanceButton1 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton3 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton3 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton4 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton5 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton5 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton6 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton6 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton7 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton7 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton8 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton8 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _maintenanceButton9 As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton9 As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' Nine zPLU selectors, one per numbered slot, matching the nine button pairs above and the
    ''' nine grids below.
    ''' </summary>
    Friend WithEvents _pluSelector1 As CapaUtil.zPLU
    Friend WithEvents _pluSelector2 As CapaUtil.zPLU
    Friend WithEvents _pluSelector3 As CapaUtil.zPLU
    Friend WithEvents _pluSelector4 As CapaUtil.zPLU
    Friend WithEvents _pluSelector5 As CapaUtil.zPLU
    Friend WithEvents _pluSelector6 As CapaUtil.zPLU
    Friend WithEvents _pluSelector7 As CapaUtil.zPLU
    Friend WithEvents _pluSelector8 As CapaUtil.zPLU
    Friend WithEvents _pluSelector9 As CapaUtil.zPLU
    ''' <summary>
    ''' Ten page controls follow, one more than the nine-slot series, so don't assume from the names
    ''' alone that _tabPageN hosts grid N.
    ''' </summary>
    Friend WithEvents _tabControl As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' On an Infragistics UltraTabControl, controls placed on the shared-controls page show on
    ''' every tab rather than on one page. Moving a control onto or off this page therefore changes
    ''' where it appears across all tabs.
    ''' </summary>
    Friend WithEvents _sharedControlsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _tabPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPage10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Search button named for the code field, separate from the nine per-slot search buttons
    ''' above.
    ''' </summary>
    Friend WithEvents _codeSearchButton As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' Two zContenedorPLUs containers, a different type from the nine zPLU selectors.
    ''' </summary>
    Friend WithEvents _pluContainer1 As CapaUtil.zContenedorPLUs
    Friend WithEvents _pluContainer2 As CapaUtil.zContenedorPLUs
    ''' <summary>
    ''' Nine grids, one per slot; _gridArray at the end of the class is typed to hold TellaNoGrid
    ''' instances such as these.
    ''' </summary>
    Friend WithEvents _grid1 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid2 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid3 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid4 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid5 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid6 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid7 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid8 As CapaUtil.TellaNoGrid
    Friend WithEvents _grid9 As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' Caption labels for the nine grids, numbered to match them.
    ''' </summary>
    Friend WithEvents _gridCaptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel3 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel4 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel5 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel6 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel7 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel8 As System.Windows.Forms.Label
    Friend WithEvents _gridCaptionLabel9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Focus-less buttons are declared in eight groups, each of three flat buttons followed by one
    ''' _topLineButton. This covers _flatButton1 through _flatButton24 and _topLineButton1 through
    ''' _topLineButton8, so _topLineButtonN closes group N.
    ''' </summary>
    Friend WithEvents _flatButton1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton4 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton6 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton7 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton8 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton9 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton10 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton11 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton12 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton4 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton13 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton14 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton15 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton16 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton17 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton18 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton6 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton19 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton20 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton21 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton7 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton22 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton23 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton24 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _topLineButton8 As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' From here the flat buttons run unbroken from _flatButton25 to _flatButton46 with no top-line
    ''' button between them. The series resumes at _flatButton47 after the check editor and
    ''' toolstrip fields.
    ''' </summary>
    Friend WithEvents _flatButton25 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton26 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton27 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton28 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton29 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton30 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton31 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton32 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton33 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton34 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton35 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton36 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton37 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton38 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton39 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton40 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton41 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton42 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton43 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton44 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton45 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton46 As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' The only TellaNoEditorOption field on the form.
    ''' </summary>
    Friend WithEvents _kitchenSendModeOption As CapaUtil.TellaNoEditorOption
    ''' <summary>
    ''' Plain WinForms caption labels. The _fieldLabelN series is numbered independently of the
    ''' editor series, and code and level labels are interleaved with it further down.
    ''' </summary>
    Friend WithEvents _fieldLabel2 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel3 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel4 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel5 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel6 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel7 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel8 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel9 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Custom toolstrip, the only toolstrip field here; the ToolStripButton and the drop-down
    ''' button fields are the toolstrip items declared in this class.
    ''' </summary>
    Friend WithEvents _toolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents _toolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _codeLabel As System.Windows.Forms.Label
    Friend WithEvents _descriptionLabel As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel11 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Level captions are interleaved with _fieldLabelN and _groupNCodeLabel fields. Among the
    ''' editors, only _level1Editor carries a level name.
    ''' </summary>
    Friend WithEvents _level1Label As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel13 As System.Windows.Forms.Label
    Friend WithEvents _level2Label As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel14 As System.Windows.Forms.Label
    Friend WithEvents _level3Label As System.Windows.Forms.Label
    Friend WithEvents _group4CodeLabel As System.Windows.Forms.Label
    Friend WithEvents _level4Label As System.Windows.Forms.Label
    Friend WithEvents _group5CodeLabel As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel15 As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel16 As System.Windows.Forms.Label
    Friend WithEvents _level6Label As System.Windows.Forms.Label
    Friend WithEvents _group7CodeLabel As System.Windows.Forms.Label
    Friend WithEvents _level7Label As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel17 As System.Windows.Forms.Label
    Friend WithEvents _level8Label As System.Windows.Forms.Label
    Friend WithEvents _fieldLabel18 As System.Windows.Forms.Label
    Friend WithEvents _level9Label As System.Windows.Forms.Label
    Friend WithEvents _headerLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The only TellaNoEditorCheck on the form.
    ''' </summary>
    Friend WithEvents _mandatoryAllDishesCheck As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Drop-down toolstrip button followed by three ToolStripMenuItem fields. Because they are
    ''' WithEvents, their Click events can be handled through Handles clauses on these names.
    ''' </summary>
    Friend WithEvents _toolStripDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents _toolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Nine more focus-less buttons, _flatButton47 to _flatButton55. Nine matches the slot count of
    ''' the series above, but these declarations don't tie them to a slot.
    ''' </summary>
    Friend WithEvents _flatButton47 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton48 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton49 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton50 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton51 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton52 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton53 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton54 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _flatButton55 As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' Private and not WithEvents, so no Handles clause can target it; handlers for grids reached
    ''' through it need AddHandler. Declared without a size, it holds Nothing until assigned, and
    ''' indexing it before then throws NullReferenceException. Once filled it is zero-based, so a
    ''' grid stored first sits at index 0, not 1.
    ''' </summary>
    Private _gridArray As CapaUtil.TellaNoGrid()

End Class
