' Declares the designer-made controls of a form built on CapaUtil.FormBaseVisualConPie: one
' Infragistics tab control with two shared-controls pages and three tab pages, CapaUtil buttons
' and a label format, a standard label, three text editors and one private integer. Each control
' field is declared WithEvents, so any method with a Handles clause for that field is hooked to
' its events when the field is assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentsQueryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _primaryTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' An UltraTabSharedControlsPage holds controls that the tab control shows on every tab, not
    ''' just on one page.
    ''' </summary>
    Friend WithEvents _primarySharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _secondarySharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _pageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _pageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _pageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _firstNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _secondNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _thirdNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _captionLabel4 As System.Windows.Forms.Label
    Friend WithEvents _firstClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _secondClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _thirdClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _fourthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _fifthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _sixthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _seventhClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _eighthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _ninthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _startDateLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _searchTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _searchTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _searchTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' These three bring the TellaNoBotonClick fields to twelve in all, nine above and three here.
    ''' </summary>
    Friend WithEvents _tenthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _eleventhClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _twelfthClickButton As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' Unlike the fields above, this one is not WithEvents and not a control; being an Integer, it
    ''' reads 0 until assigned.
    ''' </summary>
    Private _currentTabIndex As Integer
End Class
