' Declares the controls and a few state fields of a Windows Forms form that derives from
' CapaUtil.FormBaseVisual. Because the fields are declared WithEvents, any Handles clause in the
' class can bind to their events. The Imports lets the unqualified TellaNoEditorOption and
' TellaNoBotonSinFoco types further down resolve to CapaUtil. The fields hold no values of their
' own here: each control field stays Nothing until something assigns it.
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleForm2
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Infragistics tab control works with a shared-controls page, whose controls appear on
    ''' every tab, and with per-tab page controls such as the third tab page.
    ''' </summary>
    Friend WithEvents _mainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents _sharedTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _thirdTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _leftCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents _firstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _secondButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _rightCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents _thirdButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _fourthButton As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' The grid, the BindingSource and the typed CapaDatos.DsArticulos dataset are separate fields.
    ''' Declaring the BindingSource and dataset WithEvents lets handlers react to their own events,
    ''' such as BindingSource.PositionChanged or ListChanged, as well as to the grid's events.
    ''' </summary>
    Friend WithEvents _articleGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _articleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _articlesDataSet As CapaDatos.DsArticulos
    Friend WithEvents _mainGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _secondGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _thirdGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _fifthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sixthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _seventhLabel As System.Windows.Forms.Label
    Friend WithEvents _eighthLabel As System.Windows.Forms.Label
    Friend WithEvents _seventhButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _eighthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _fifthLabel As System.Windows.Forms.Label
    Friend WithEvents _sixthLabel As System.Windows.Forms.Label
    Friend WithEvents _ninthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _tenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _secondLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdLabel As System.Windows.Forms.Label
    Friend WithEvents _eleventhButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _twelfthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _fourthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The UltraCheckEditor fields are Infragistics check boxes, separate from the CapaUtil custom
    ''' controls used for buttons and numeric and option editors.
    ''' </summary>
    Friend WithEvents _firstCheckEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents _secondCheckEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents _thirdCheckEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents _thirteenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _fourteenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _secondPanel As System.Windows.Forms.Panel
    Friend WithEvents _fifteenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sixteenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _firstPanel As System.Windows.Forms.Panel
    Friend WithEvents _seventeenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _eighteenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _nineteenthButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _firstNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _secondNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _thirdNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _fourthNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _fifthNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _sixthNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _seventhNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _eighthNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _twentiethButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _twentyFirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _fourthCheckEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents _firstOptionEditor As CapaUtil.TellaNoEditorOption
    ''' <summary>
    ''' This Label is declared with the short type name, which resolves through System.Windows.Forms
    ''' as imported by default in a Windows Forms project.
    ''' </summary>
    Friend WithEvents _optionLabel As Label
    Friend WithEvents _secondOptionEditor As TellaNoEditorOption
    Friend WithEvents _thirdOptionEditor As TellaNoEditorOption
    Friend WithEvents _twentySecondButton As TellaNoBotonSinFoco

    ''' <summary>
    ''' From here on the fields are not WithEvents, so no Handles clause can bind to them; they are
    ''' plain form state.
    ''' </summary>
    Private _focusController As zClsFoco
    Private _pageTitle As String

    ''' <summary>
    ''' Both tables are non-generic Hashtables, so keys and values are Object and readers must cast
    ''' what they take out.
    ''' </summary>
    Private _pagesTable As Hashtable
    Private _cacheTable As Hashtable
    ''' <summary>
    ''' OffersEnabled is the only Public field, so code outside the form can read and set it; like
    ''' every Boolean field it starts False.
    ''' </summary>
    Public OffersEnabled As Boolean
    Private _isLoading As Boolean
    Private _keyboardHandler As zFormTeclado

End Class
