' Declares, for the Windows Forms designer, the controls and data sources of a configuration form
' that inherits CapaUtil.zFormBase. These include an Infragistics UltraTabControl with its tab
' pages, group boxes, TellaNo buttons, check, date, numeric and option editors, two TellaNoGrid
' grids, plain CheckBoxes, a CheckedListBox, Labels and four BindingSources. The class is Partial,
' so the compiler merges these fields with every other Partial declaration of ConfigurationForm
' into one type, and code there reaches each control directly. Every control field is WithEvents,
' so Handles clauses in that merged type bind to whichever instance the field holds. The last two
' regions add form state: two Decimal arrays and three Boolean flags, private to each form
' instance.
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ConfigurationForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach this control, not only the form
    ''' itself; the same holds for every Friend WithEvents field below.
    ''' </summary>
    Friend WithEvents _mainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' Assigning a new instance to a WithEvents field detaches Handles handlers from the old
    ''' control and attaches them to the new one, and assigning Nothing detaches them. Handlers
    ''' therefore fire only once the field has been set.
    ''' </summary>
    Friend WithEvents _clientsClickButton1 As TellaNoBotonClick
    Friend WithEvents _clientsClickButton2 As TellaNoBotonClick
    Friend WithEvents _groupBoxTen As GroupBox
    Friend WithEvents _clientsClickButton3 As TellaNoBotonClick
    Friend WithEvents _clientsClickButton4 As TellaNoBotonClick
    Friend WithEvents _groupBoxEleven As GroupBox
    Friend WithEvents _clientsClickButton5 As TellaNoBotonClick
    Friend WithEvents _clientsClickButton6 As TellaNoBotonClick
    Friend WithEvents _groupBoxTwelve As GroupBox
    Friend WithEvents _clientsClickButton7 As TellaNoBotonClick
    Friend WithEvents _clientsClickButton8 As TellaNoBotonClick
    Friend WithEvents _groupBoxThirteen As GroupBox
    Friend WithEvents _clientsClickButton9 As TellaNoBotonClick
    Friend WithEvents _clientsClickButton10 As TellaNoBotonClick
    ''' <summary>
    ''' One of four UltraTabPageControl fields, with _tabPageSix, _tabPageSeven and _tabPageEight. A
    ''' tab control shows one page at a time, but controls on hidden pages still exist and keep
    ''' their values.
    ''' </summary>
    Friend WithEvents _tabPageFour As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _salonsClickButton1 As TellaNoBotonClick
    Friend WithEvents _salonsClickButton2 As TellaNoBotonClick
    Friend WithEvents _groupBoxFifteen As GroupBox
    Friend WithEvents _salonsClickButton3 As TellaNoBotonClick
    Friend WithEvents _salonsClickButton4 As TellaNoBotonClick
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it and tracks a current
    ''' position. Controls bound to the same BindingSource move together when that position changes.
    ''' </summary>
    Friend WithEvents _mainBindingSource As BindingSource
    Friend WithEvents _secondBindingSource As BindingSource
    Friend WithEvents _townsClickButton1 As TellaNoBotonClick
    Friend WithEvents _townsClickButton2 As TellaNoBotonClick
    Friend WithEvents _townsClickButton3 As TellaNoBotonClick
    ''' <summary>
    ''' TellaNoBotonSinFoco is a different type from TellaNoBotonClick, so a TypeOf test against
    ''' TellaNoBotonClick is False for these four fields.
    ''' </summary>
    Friend WithEvents _noFocusButton1 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton2 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton3 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton4 As TellaNoBotonSinFoco
    ''' <summary>
    ''' D7m is typed TellaNoEditorCheck like the _itemCheck fields, so a TypeOf test against that
    ''' type is True for it despite its differing name.
    ''' </summary>
    Friend WithEvents D7m As TellaNoEditorCheck
    Friend WithEvents _monthDayCheck1 As TellaNoEditorCheck
    Friend WithEvents _groupBoxSixteen As GroupBox
    Friend WithEvents _extraButton1 As TellaNoBotonClick
    Friend WithEvents _extraButton2 As TellaNoBotonClick
    ''' <summary>
    ''' This is a plain Windows Forms CheckBox, not a TellaNoEditorCheck, as are the other _checkBox
    ''' fields. A TypeOf test against TellaNoEditorCheck is False for it, so a loop that filters on
    ''' that type passes over it.
    ''' </summary>
    Friend WithEvents _checkBox1 As CheckBox
    Friend WithEvents _groupBoxSeventeen As GroupBox
    Friend WithEvents _actionButton1 As TellaNoBotonClick
    Friend WithEvents _actionButton2 As TellaNoBotonClick
    Friend WithEvents _actionButton3 As TellaNoBotonClick
    Friend WithEvents _actionButton4 As TellaNoBotonClick
    ''' <summary>
    ''' CheckedListBox keeps checked state apart from selection. CheckedItems and CheckedIndices
    ''' report ticked rows, while SelectedItem reports only the highlighted row, so reading one in
    ''' place of the other gives different results.
    ''' </summary>
    Friend WithEvents _optionsCheckedList As CheckedListBox
    Friend WithEvents _actionButton5 As TellaNoBotonClick
    Friend WithEvents _actionButton6 As TellaNoBotonClick
    Friend WithEvents _actionButton7 As TellaNoBotonClick
    Friend WithEvents _tabPageSix As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _itemCheck1 As TellaNoEditorCheck
    Friend WithEvents _itemCheck2 As TellaNoEditorCheck
    Friend WithEvents _actionButton8 As TellaNoBotonClick
    Friend WithEvents _actionButton9 As TellaNoBotonClick
    ''' <summary>
    ''' _checkBox2, _checkBox3 and _checkBox4 to _checkBox9 are plain CheckBox controls too. With
    ''' ThreeState on, CheckState can be Indeterminate while Checked still reads True, so the two
    ''' properties can disagree.
    ''' </summary>
    Friend WithEvents _checkBox2 As CheckBox
    Friend WithEvents _itemCheck3 As TellaNoEditorCheck
    Friend WithEvents _actionButton10 As TellaNoBotonClick
    Friend WithEvents _actionButton11 As TellaNoBotonClick
    Friend WithEvents _itemCheck4 As TellaNoEditorCheck
    Friend WithEvents _actionButton12 As TellaNoBotonClick
    Friend WithEvents _actionButton13 As TellaNoBotonClick
    Friend WithEvents _groupBoxTwentyThree As GroupBox
    Friend WithEvents _itemCheck5 As TellaNoEditorCheck
    Friend WithEvents _itemCheck6 As TellaNoEditorCheck
    Friend WithEvents _itemCheck7 As TellaNoEditorCheck
    Friend WithEvents _itemCheck8 As TellaNoEditorCheck
    Friend WithEvents _actionButton14 As TellaNoBotonClick
    Friend WithEvents _actionButton15 As TellaNoBotonClick
    Friend WithEvents _groupBoxTwentyFour As GroupBox
    Friend WithEvents _itemCheck9 As TellaNoEditorCheck
    Friend WithEvents _itemCheck10 As TellaNoEditorCheck
    Friend WithEvents _itemCheck11 As TellaNoEditorCheck
    Friend WithEvents _checkBox3 As CheckBox
    Friend WithEvents _itemCheck12 As TellaNoEditorCheck
    Friend WithEvents _itemCheck13 As TellaNoEditorCheck
    Friend WithEvents _itemCheck14 As TellaNoEditorCheck
    Friend WithEvents _itemCheck15 As TellaNoEditorCheck
    Friend WithEvents _itemCheck16 As TellaNoEditorCheck
    Friend WithEvents _itemCheck17 As TellaNoEditorCheck
    Friend WithEvents _itemCheck18 As TellaNoEditorCheck
    Friend WithEvents _actionButton16 As TellaNoBotonClick
    Friend WithEvents _actionButton17 As TellaNoBotonClick
    Friend WithEvents _itemCheck19 As TellaNoEditorCheck
    Friend WithEvents _itemCheck20 As TellaNoEditorCheck
    Friend WithEvents _itemCheck21 As TellaNoEditorCheck
    Friend WithEvents _itemCheck22 As TellaNoEditorCheck
    Friend WithEvents _itemCheck23 As TellaNoEditorCheck
    Friend WithEvents _itemCheck24 As TellaNoEditorCheck
    Friend WithEvents _itemCheck25 As TellaNoEditorCheck
    Friend WithEvents _itemCheck26 As TellaNoEditorCheck
    Friend WithEvents _itemCheck27 As TellaNoEditorCheck
    Friend WithEvents _actionButton18 As TellaNoBotonClick
    Friend WithEvents _actionButton19 As TellaNoBotonClick
    Friend WithEvents _groupBoxTwentyNine As GroupBox
    Friend WithEvents _actionButton20 As TellaNoBotonClick
    Friend WithEvents _actionButton21 As TellaNoBotonClick
    Friend WithEvents _groupBoxThirty As GroupBox
    Friend WithEvents _actionButton22 As TellaNoBotonClick
    Friend WithEvents _agenciesPanelCheck As TellaNoEditorCheck
    Friend WithEvents _actionButton23 As TellaNoBotonClick
    Friend WithEvents _itemCheck28 As TellaNoEditorCheck
    Friend WithEvents _itemCheck29 As TellaNoEditorCheck
    Friend WithEvents _groupBoxThirtyOne As GroupBox
    Friend WithEvents _itemCheck30 As TellaNoEditorCheck
    Friend WithEvents _groupBoxThirtyTwo As GroupBox
    Friend WithEvents _itemCheck31 As TellaNoEditorCheck
    Friend WithEvents _itemCheck32 As TellaNoEditorCheck
    Friend WithEvents _itemCheck33 As TellaNoEditorCheck
    Friend WithEvents _itemCheck34 As TellaNoEditorCheck
    Friend WithEvents _itemCheck35 As TellaNoEditorCheck
    Friend WithEvents _itemCheck36 As TellaNoEditorCheck
    Friend WithEvents _itemCheck37 As TellaNoEditorCheck
    Friend WithEvents _itemCheck38 As TellaNoEditorCheck
    Friend WithEvents _itemCheck39 As TellaNoEditorCheck
    Friend WithEvents _itemCheck40 As TellaNoEditorCheck
    Friend WithEvents _itemCheck41 As TellaNoEditorCheck
    ''' <summary>
    ''' Label fields let code change caption Text at run time. A Label cannot take focus, so it
    ''' never becomes the form's active control.
    ''' </summary>
    Friend WithEvents _captionLabel1 As Label
    Friend WithEvents _captionLabel10 As Label
    Friend WithEvents _captionLabel18 As Label
    Friend WithEvents _captionLabel19 As Label
    Friend WithEvents _captionLabel20 As Label
    Friend WithEvents _captionLabel29 As Label
    Friend WithEvents _captionLabel30 As Label
    Friend WithEvents _captionLabel40 As Label
    Friend WithEvents _captionLabel47 As Label
    Friend WithEvents _captionLabel48 As Label
    Friend WithEvents _captionLabel49 As Label
    Friend WithEvents _itemCheck42 As TellaNoEditorCheck
    Friend WithEvents _itemCheck43 As TellaNoEditorCheck
    Friend WithEvents _itemCheck44 As TellaNoEditorCheck
    Friend WithEvents _itemCheck45 As TellaNoEditorCheck
    Friend WithEvents _itemCheck46 As TellaNoEditorCheck
    Friend WithEvents _captionLabel50 As Label
    Friend WithEvents _captionLabel51 As Label
    Friend WithEvents _checkBox4 As CheckBox
    Friend WithEvents _checkBox5 As CheckBox
    Friend WithEvents _checkBox6 As CheckBox
    Friend WithEvents _checkBox7 As CheckBox
    Friend WithEvents _checkBox8 As CheckBox
    Friend WithEvents _checkBox9 As CheckBox
    Friend WithEvents _itemCheck47 As TellaNoEditorCheck
    Friend WithEvents _groupBoxThirtyThree As GroupBox
    Friend WithEvents _itemCheck48 As TellaNoEditorCheck
    Friend WithEvents _tabPageSeven As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _dateEditor2 As TellaNoEditorFecha
    Friend WithEvents _numericEditor2 As TellaNoEditorNumerico
    Friend WithEvents _itemCheck49 As TellaNoEditorCheck
    Friend WithEvents _captionLabel52 As Label
    Friend WithEvents _dateEditor3 As TellaNoEditorFecha
    Friend WithEvents _captionLabel53 As Label
    Friend WithEvents _captionLabel54 As Label
    Friend WithEvents _groupBoxThirtyFour As GroupBox
    ''' <summary>
    ''' Declaration order does not place this option editor inside the group box declared before it;
    ''' containment comes only from adding it to that box's Controls collection.
    ''' </summary>
    Friend WithEvents _receptionOption1 As TellaNoEditorOption
    Friend WithEvents _groupBoxThirtyFive As GroupBox
    Friend WithEvents _receptionOption2 As TellaNoEditorOption
    Friend WithEvents _groupBoxThirtySix As GroupBox
    Friend WithEvents _itemCheck50 As TellaNoEditorCheck
    Friend WithEvents _actionButton24 As TellaNoBotonClick
    Friend WithEvents _itemCheck51 As TellaNoEditorCheck
    Friend WithEvents _actionButton25 As TellaNoBotonClick
    Friend WithEvents _itemCheck52 As TellaNoEditorCheck
    Friend WithEvents _groupBoxThirtySeven As GroupBox
    Friend WithEvents _itemCheck53 As TellaNoEditorCheck
    Friend WithEvents _actionButton26 As TellaNoBotonClick
    Friend WithEvents _actionButton27 As TellaNoBotonClick
    Friend WithEvents _tabPageEight As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _itemCheck54 As TellaNoEditorCheck
    Friend WithEvents _groupBoxThirtyEight As GroupBox
    Friend WithEvents _actionButton28 As TellaNoBotonClick
    Friend WithEvents _actionButton29 As TellaNoBotonClick
    ''' <summary>
    ''' _articleGrid and _secondGrid are declared beside BindingSource fields, but declaration order
    ''' binds nothing. A grid shows a source's rows only once that source is assigned as its
    ''' DataSource.
    ''' </summary>
    Friend WithEvents _articleGrid As TellaNoGrid
    Friend WithEvents _articleBindingSource As BindingSource
    Friend WithEvents _secondGrid As TellaNoGrid
    Friend WithEvents _thirdBindingSource As BindingSource
    Friend WithEvents _itemCheck55 As TellaNoEditorCheck
    ''' <summary>
    ''' These close a run of 56 numbered _itemCheck fields. Together with D7m, _monthDayCheck1 and
    ''' _agenciesPanelCheck they make 59 TellaNoEditorCheck fields.
    ''' </summary>
    Friend WithEvents _itemCheck56 As TellaNoEditorCheck

#Region "Decimales"
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until a ReDim or an assignment. Reading
    ''' Length or an element before then throws NullReferenceException.
    ''' </summary>
    Private _firstDecimalValues() As Decimal
    ''' <summary>
    ''' Follows the same rule as _firstDecimalValues. The two arrays are independent, so sizing or
    ''' filling one leaves the other Nothing.
    ''' </summary>
    Private _secondDecimalValues() As Decimal
#End Region
#Region "Declaraciones privadas"
    ''' <summary>
    ''' Starts False, as every Boolean field does when the form is constructed.
    ''' </summary>
    Private _isLoading As Boolean
    ''' <summary>
    ''' Also False at construction, like _isReady below. Being Private, it can be changed only by
    ''' code inside ConfigurationForm, including its other Partial parts, and not by a derived form.
    ''' </summary>
    Private _isDirty As Boolean
    Private _isReady As Boolean
#End Region
End Class
