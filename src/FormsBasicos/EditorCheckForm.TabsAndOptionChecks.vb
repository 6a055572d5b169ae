' Declares, as one part of a partial form class, the fields for the form's controls and
' components. These are a tab control with three tab pages and three group boxes, option check
' editors numbered 1 through 77, one numeric editor, a toolbar with two buttons, a BindingSource
' and a typed dataset. Nothing here creates, positions or configures them; the fields only give
' the rest of the class named, Friend-visible handles. Because every field is WithEvents, a method
' anywhere in the class can attach to a control's events with a Handles clause. Reassigning a
' field moves those handlers to the new instance.
Partial Public Class EditorCheckForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' TabSet's three page controls are separate fields below (UltraTabPageControl1,
    ''' UltraTabPageControl2 and ThirdTabPage), so renaming one means updating every Handles clause
    ''' and reference that uses the old name.
    ''' </summary>
    Friend WithEvents TabSet As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' In the Infragistics tab control, the shared controls page holds controls that appear on
    ''' every tab, unlike the per-tab UltraTabPageControl fields.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The option check fields run from 1 to 77 with no gap or repeat. Other fields are interleaved
    ''' among them (the binding source, the dataset, Codigo, the toolbar and its buttons, the later
    ''' pages and group boxes), so declaration order is not numeric order.
    ''' </summary>
    Friend WithEvents OptionCheck1 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' A Windows Forms BindingSource sits between bound controls and a data source, tracking the
    ''' current item and passing on change notifications; its source and data member are not
    ''' assigned in these declarations.
    ''' </summary>
    Friend WithEvents ReportBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed dataset from CapaDatos; being WithEvents, its events can be handled through Handles
    ''' clauses like any control's.
    ''' </summary>
    Friend WithEvents AutomaticReportsDataSet As CapaDatos.DsInformesAutomaticos
    Friend WithEvents OptionCheck2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck4 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck5 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck6 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck7 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck8 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck9 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck11 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Codigo is the only numeric editor among these fields; every other editor field is a check
    ''' editor.
    ''' </summary>
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OptionCheck12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck33 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck35 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck38 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck39 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' ToolBar is a CapaUtil strip type, while its two buttons are plain ToolStripButton instances,
    ''' which raise Click when pressed.
    ''' </summary>
    Friend WithEvents ToolBar As CapaUtil.TellaNoToolStrip
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionCheck40 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck41 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck42 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck43 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck44 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck45 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck46 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck47 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Second tab page, followed by its group box and option checks 48 through 69 in declaration
    ''' order.
    ''' </summary>
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OptionCheck48 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck49 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck50 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck51 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck52 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck53 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck54 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck55 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck56 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck57 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck58 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck59 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck60 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck61 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck62 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck63 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck64 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck65 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck66 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck67 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck68 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck69 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' ThirdTabPage breaks the numbered naming of the other two page fields, so a search for
    ''' UltraTabPageControl3 finds nothing.
    ''' </summary>
    Friend WithEvents ThirdTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Option checks 70 through 77, eight fields, are the last run declared, after GroupBox3.
    ''' </summary>
    Friend WithEvents OptionCheck70 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck71 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck72 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck73 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck74 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck75 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck76 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionCheck77 As CapaUtil.TellaNoEditorCheck
End Class
