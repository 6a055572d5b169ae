<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ButtonPanelForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Container for components that are not controls; it stays Nothing unless something creates
    ''' it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets a method attach with a Handles clause. Assigning a new object to any such
    ''' field moves those handlers onto it and detaches them from the old one. Friend makes every
    ''' control here reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents _sharedControlsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' Unlike _sharedControlsTabPage, whose child controls appear on every tab, a control placed on
    ''' an UltraTabPageControl such as this one is shown only while its own tab is selected.
    ''' </summary>
    Friend WithEvents _tabPageOne As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageTwo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Setting Visible to False on a GroupBox hides every control inside it. Setting Enabled to
    ''' False greys them all out, whatever each child's own Enabled value is.
    ''' </summary>
    Friend WithEvents _mainGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _textEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' An UltraOptionSet allows one choice among its items. CheckedIndex is -1 while none is
    ''' chosen, so code that uses it as an index must test for that first.
    ''' </summary>
    Friend WithEvents _optionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents _ultraLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents _buttonNoFocus1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonNoFocus2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonNoFocus3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionGroupBoxA As System.Windows.Forms.GroupBox
    Friend WithEvents _sectionGroupBoxB As System.Windows.Forms.GroupBox
    Friend WithEvents _gridMain As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' A BindingSource keeps its own current position over its list. When the list is empty,
    ''' Current is Nothing, so code that reads Current must allow for that.
    ''' </summary>
    Friend WithEvents _bindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _localesDataSet As CapaDatos.DsLocales
    ''' <summary>
    ''' A child control's Location is measured from its parent's client area, so moving one of these
    ''' group boxes moves everything inside it along with it.
    ''' </summary>
    Friend WithEvents _groupBoxC As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBoxD As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBoxE As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBoxF As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckOnClick is False by default on a CheckedListBox, so the first click only selects an
    ''' item and a second click toggles its tick.
    ''' </summary>
    Friend WithEvents _checkedListBoxA As System.Windows.Forms.CheckedListBox
    ''' <summary>
    ''' ItemCheck is raised before the tick changes. A handler that calls GetItemChecked there sees
    ''' the old state, and the new one is in e.NewValue.
    ''' </summary>
    Friend WithEvents _checkedListBoxB As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxC As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxD As System.Windows.Forms.CheckedListBox
    Friend WithEvents _tabPageThree As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageFour As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxG As System.Windows.Forms.GroupBox
    Friend WithEvents _gridSecondary As CapaUtil.TellaNoGrid
    Friend WithEvents _textEditorTwo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _touchKeyboard As CapaUtil.zTecladoTactil
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms a folder. SelectedPath should
    ''' be read only in that case, because Cancel leaves it at its previous value.
    ''' </summary>
    Friend WithEvents _folderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents _tabPageFive As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxH As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBoxI As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Items added to a CheckedListBox start unticked unless they are added with Items.Add(item,
    ''' True).
    ''' </summary>
    Friend WithEvents _checkedListBoxE As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxF As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxG As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxH As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxJ As System.Windows.Forms.GroupBox
    Friend WithEvents _checkedListBoxI As System.Windows.Forms.CheckedListBox
    Friend WithEvents _tabPageSix As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxK As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBoxL As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ClearSelected removes the highlight but leaves the ticks alone. Ticks change only through
    ''' SetItemChecked, SetItemCheckState or a user click.
    ''' </summary>
    Friend WithEvents _checkedListBoxJ As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxK As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxL As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxM As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxM As System.Windows.Forms.GroupBox
    Friend WithEvents _checkedListBoxN As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxO As System.Windows.Forms.CheckedListBox
    Friend WithEvents _editorOptionA As CapaUtil.TellaNoEditorOption
    Friend WithEvents _editorOptionB As CapaUtil.TellaNoEditorOption
    Friend WithEvents _checkedListBoxP As System.Windows.Forms.CheckedListBox
    Friend WithEvents _editorOptionC As CapaUtil.TellaNoEditorOption
    Friend WithEvents _checkedListBoxQ As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxR As System.Windows.Forms.CheckedListBox
    Friend WithEvents _tabPageSeven As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxN As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' SetItemCheckState also accepts CheckState.Indeterminate, and GetItemChecked returns True for
    ''' such an item. A saved flag cannot tell it apart from a full tick.
    ''' </summary>
    Friend WithEvents _checkedListBoxS As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxO As System.Windows.Forms.GroupBox
    Friend WithEvents _editorOptionD As CapaUtil.TellaNoEditorOption
    Friend WithEvents _checkedListBoxT As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxU As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxP As System.Windows.Forms.GroupBox
    Friend WithEvents _checkedListBoxV As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxQ As System.Windows.Forms.GroupBox
    Friend WithEvents _checkedListBoxW As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxR As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBoxS As System.Windows.Forms.GroupBox
    Friend WithEvents _checkedListBoxX As System.Windows.Forms.CheckedListBox
    Friend WithEvents _tabPageEight As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxT As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckedIndices gives the positions of the ticked items in list order. Its positions line up
    ''' with an array column only if the items were added in that same order.
    ''' </summary>
    Friend WithEvents _checkedListBoxY As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxU As System.Windows.Forms.GroupBox
    Friend WithEvents _editorOptionE As CapaUtil.TellaNoEditorOption
    Friend WithEvents _checkedListBoxZ As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxAa As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxV As System.Windows.Forms.GroupBox
    Friend WithEvents _checkedListBoxAb As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxW As System.Windows.Forms.GroupBox
    Friend WithEvents _checkedListBoxAc As System.Windows.Forms.CheckedListBox
    Friend WithEvents _checkedListBoxAd As System.Windows.Forms.CheckedListBox
    Friend WithEvents _editorOptionF As CapaUtil.TellaNoEditorOption
    Friend WithEvents _gridThird As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' This BindingSource keeps its own position, separate from _bindingSource. Moving through one
    ''' list does not move the current row of the other.
    ''' </summary>
    Friend WithEvents _bindingSourceTwo As System.Windows.Forms.BindingSource
    Friend WithEvents _termLineDataSet As CapaDatos_Comunicaciones.DsTermLineControl
    ''' <summary>
    ''' AutoScroll is False by default on a Panel, so children placed beyond its bounds are clipped
    ''' rather than reached by scrolling.
    ''' </summary>
    Friend WithEvents _panel As System.Windows.Forms.Panel
    Friend WithEvents _groupBoxX As System.Windows.Forms.GroupBox
    Friend WithEvents _editorCheckA As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _checkedListBoxAe As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxY As System.Windows.Forms.GroupBox
    Friend WithEvents _editorCheckB As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _checkedListBoxAf As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxZ As System.Windows.Forms.GroupBox
    Friend WithEvents _editorCheckC As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _checkedListBoxAg As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxAa As System.Windows.Forms.GroupBox
    Friend WithEvents _editorCheckD As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _checkedListBoxAh As System.Windows.Forms.CheckedListBox
    Friend WithEvents _groupBoxAb As System.Windows.Forms.GroupBox
    Friend WithEvents _editorCheckE As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _checkedListBoxAi As System.Windows.Forms.CheckedListBox
    ''' <summary>
    ''' Each button is its own WithEvents field, so one handler can serve many of them by listing
    ''' them all in its Handles clause. Renaming or removing a field breaks every Handles clause
    ''' that names it.
    ''' </summary>
    Friend WithEvents _clickButton1 As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' A Handles clause attaches only through these fields. A button created at run time and not
    ''' assigned to one of them needs AddHandler to get a handler.
    ''' </summary>
    Friend WithEvents _clickButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton5 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton6 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton7 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton8 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton9 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton10 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton11 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton12 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton13 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton14 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton15 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton16 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton17 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton18 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton19 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton20 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton21 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton22 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton23 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton24 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton25 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton26 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton27 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton28 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton29 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton30 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton31 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton32 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton33 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton34 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton35 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton36 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton37 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton38 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton39 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton40 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton41 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton42 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton43 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton44 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton45 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton46 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton47 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton48 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton49 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton50 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton51 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton52 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton53 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton54 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton55 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton56 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton57 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton58 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton59 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton60 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton61 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton62 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton63 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton64 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton65 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton66 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton67 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton68 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton69 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton70 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton71 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton72 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton73 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton74 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton75 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton76 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton77 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton78 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton79 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton80 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton81 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton82 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton83 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton84 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton85 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton86 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton87 As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clickButton88 As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' _clickButton1 to _clickButton89 give eighty-nine separate fields. Code that treats them as a
    ''' group must list them or walk the form's controls, since no array holds them.
    ''' </summary>
    Friend WithEvents _clickButton89 As CapaUtil.TellaNoBotonClick

    ''' <summary>
    ''' Each new instance starts with this False, and it stays False until code sets it.
    ''' </summary>
    Private _initialized As Boolean
    ''' <summary>
    ''' This is ReadOnly with no initializer, so only a constructor of this class can assign it. If
    ''' no constructor does, it stays Nothing for the life of the form, and any use must allow for
    ''' that.
    ''' </summary>
    Private ReadOnly _dataTable As System.Data.DataTable
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until ReDim or an assignment gives it storage.
    ''' Indexing it before then throws NullReferenceException. An array of length 3 takes indexes 0
    ''' to 2.
    ''' </summary>
    Private _flags() As Boolean
    ''' <summary>
    ''' Decimal keeps base-10 values exact, so 0.1D + 0.2D equals 0.3D, which Double does not.
    ''' Arithmetic beyond about 7.9E+28 throws OverflowException instead of wrapping. The field
    ''' starts at 0D.
    ''' </summary>
    Private _amount As Decimal
    ''' <summary>
    ''' This is Nothing until assigned, like _flags. The declarations do not tie its length to
    ''' _rowAmounts or _flags, so code that walks them together must check each bound.
    ''' </summary>
    Private _amounts() As Decimal
    ''' <summary>
    ''' ReDim Preserve resizes an array and keeps the values already stored. A plain ReDim resets
    ''' every element to 0D. With ReDim Preserve only the last dimension can change.
    ''' </summary>
    Private _rowAmounts() As Decimal
    ''' <summary>
    ''' The compiler fixes this value and substitutes it wherever it is used. _count below does not
    ''' start from it; an Integer field starts at 0 unless code assigns _defaultCount to it.
    ''' </summary>
    Private Const _defaultCount As Integer = 2
    ''' <summary>
    ''' An Integer runs from -2,147,483,648 to 2,147,483,647. With Visual Basic's default overflow
    ''' checking, going past either end throws OverflowException instead of wrapping.
    ''' </summary>
    Private _count As Integer
    ''' <summary>
    ''' False on every new instance; a change is marked only where code sets this to True.
    ''' </summary>
    Private _hasChanges As Boolean
End Class
