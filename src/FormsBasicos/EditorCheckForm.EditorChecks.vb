' Declares the control fields of EditorCheckForm, a partial class deriving from
' CapaUtil.zFormBase: eighty-nine CapaUtil.TellaNoEditorCheck fields named EditorCheck01 through
' EditorCheck89, one Infragistics UltraTabPageControl and one Windows Forms GroupBox. Every field
' is Friend, so any code in the same assembly can reach these controls directly, and WithEvents,
' so a method of this class that names one of them in a Handles clause is wired to its events.
' Because the class is Partial, these fields merge with every other Partial declaration of
' EditorCheckForm into one type that shares them.
Partial Class EditorCheckForm
    Inherits CapaUtil.zFormBase

#Region " Controls "


    ''' <summary>
    ''' In Visual Basic a WithEvents field works like a property: assigning a new control detaches
    ''' the Handles-clause handlers from the old instance and attaches them to the new one. Until a
    ''' control is assigned, the field holds Nothing, so reading a member through it throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents EditorCheck01 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck33 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' This tab page and the group box below are declared between EditorCheck33 and EditorCheck34.
    ''' The check numbering runs on without a gap across them, so the number in a check's name is
    ''' its place among the checks, not its place in this list.
    ''' </summary>
    Friend WithEvents EditorTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Types here are written with full namespaces, such as System.Windows.Forms.GroupBox, so this
    ''' part compiles without Imports statements.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' EditorCheck34 through EditorCheck89 share the type and modifiers of the earlier checks. A
    ''' Handles clause binds to a field by name, so renaming or removing any of these fields turns
    ''' every Handles clause and reference that uses the old name into a compile error.
    ''' </summary>
    Friend WithEvents EditorCheck34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck35 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck38 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck39 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck40 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck41 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck42 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck43 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck44 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck45 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck46 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck47 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck48 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck49 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck50 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck51 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck52 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck53 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck54 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck55 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck56 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck57 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck58 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck59 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck60 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck61 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck62 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck63 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck64 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck65 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck66 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck67 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck68 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck69 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck70 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck71 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck72 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck73 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck74 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck75 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck76 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck77 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck78 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck79 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck80 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck81 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck82 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck83 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck84 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck85 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck86 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck87 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck88 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EditorCheck89 As CapaUtil.TellaNoEditorCheck
#End Region

End Class
