' Declares the controls and components of a form that inherits CapaUtil.FormBaseVisualConPie, plus
' two private filter fields, as one part of a partial class whose other parts hold the logic. The
' controls are numeric, date and text editors, buttons, format labels, three grids, three tab
' pages on a tab control, binding sources over a typed dataset, an Excel grid exporter and a save
' dialog. Option Strict Off applies to this part only, so implicit narrowing conversions and
' late-bound calls compile here without errors.
Option Strict Off

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SpecialStatisticsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field from here on is Friend WithEvents, so any part of the class can attach
    ''' handlers with Handles clauses, and assigning a new instance to a field moves those handlers
    ''' to it. Friend also lets other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents _numericEditorPrimary As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _labelEleven As Label
    Friend WithEvents _buttonPrimary As CapaUtil.TellaNoBotonClick
    Friend WithEvents _statusLabel As Label
    Friend WithEvents _panelTwo As Panel
    Friend WithEvents _labelTwo As Label
    ''' <summary>
    ''' The date editors are declared apart from the numeric editors, so date values and numeric
    ''' inputs come through separate control types.
    ''' </summary>
    Friend WithEvents _dateEditorPrimary As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _labelSeven As Label
    Friend WithEvents _startDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _numericEditorSecond As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _labelSix As Label
    Friend WithEvents _buttonSecond As CapaUtil.TellaNoBotonClick
    Friend WithEvents _infoLabel As Label
    Friend WithEvents _dataGrid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' The typed dataset is held as a component field, so binding sources can point at its tables
    ''' by name at design time.
    ''' </summary>
    Friend WithEvents _statisticsDataSet As CapaDatos.DsEstadisticaEspecial
    ''' <summary>
    ''' A binding source sits between a grid and its data, so filtering, sorting and current-row
    ''' position can change there without touching the grid itself.
    ''' </summary>
    Friend WithEvents _statisticsBindingSource As BindingSource
    Friend WithEvents _tabControl As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' Infragistics shows controls placed on the shared-controls page on every tab, unlike the
    ''' per-tab UltraTabPageControl pages declared next.
    ''' </summary>
    Friend WithEvents _sharedTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _tabPageOne As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageTwo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageThree As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _buttonThird As CapaUtil.TellaNoBotonClick
    Friend WithEvents _buttonFourth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _formatLabelPrimary As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTen As Label
    Friend WithEvents _formatLabelSecond As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelNine As Label
    Friend WithEvents _formatLabelThird As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelEight As Label
    Friend WithEvents _formatLabelFourth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFive As Label
    Friend WithEvents _formatLabelFifth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFour As Label
    Friend WithEvents _formatLabelSixth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelThree As Label
    Friend WithEvents _formatLabelSeventh As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelOne As Label
    Friend WithEvents _amountFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalCaptionLabel As Label
    Friend WithEvents _panelOne As Panel
    Friend WithEvents _buttonFifth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _buttonSixth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _numericEditorThird As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _labelTwelve As Label
    Friend WithEvents _buttonSeventh As CapaUtil.TellaNoBotonClick
    Friend WithEvents _detailLabel As Label
    Friend WithEvents _numericEditorFourth As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _labelFourteen As Label
    Friend WithEvents _labelFifteen As Label
    Friend WithEvents _buttonEighth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _dateEditorSecond As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _dateCaptionLabel As Label
    Friend WithEvents _labelSeventeen As Label
    Friend WithEvents _dateEditorThird As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _dataGridSecond As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' A second binding source gives the detail grid its own position and filter, separate from
    ''' _statisticsBindingSource.
    ''' </summary>
    Friend WithEvents _detailBindingSource As BindingSource
    Friend WithEvents _labelTwenty As Label
    Friend WithEvents _formatLabelEighth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentyOne As Label
    Friend WithEvents _formatLabelNinth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelThirteen As Label
    Friend WithEvents _formatLabelTenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSixteen As Label
    Friend WithEvents _formatLabelEleventh As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelEighteen As Label
    Friend WithEvents _formatLabelTwelfth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelNineteen As Label
    Friend WithEvents _formatLabelThirteenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentyTwo As Label
    Friend WithEvents _formatLabelFourteenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentyThree As Label
    Friend WithEvents _formatLabelFifteenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentyFour As Label
    Friend WithEvents _formatLabelSixteenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentyFive As Label
    Friend WithEvents _formatLabelSeventeenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentySix As Label
    Friend WithEvents _formatLabelEighteenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentySeven As Label
    Friend WithEvents _formatLabelNineteenth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentyEight As Label
    Friend WithEvents _formatLabelTwentieth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelTwentyNine As Label
    Friend WithEvents _formatLabelTwentyFirst As CapaUtil.TellaNoLabelFormat
    ''' <summary>
    ''' The third grid is declared with the third panel and its buttons, apart from the first two
    ''' grids and their binding sources.
    ''' </summary>
    Friend WithEvents _dataGridThird As CapaUtil.TellaNoGrid
    Friend WithEvents _panelThree As Panel
    Friend WithEvents _footerLabel As Label
    Friend WithEvents _buttonNinth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _buttonTenth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _buttonEleventh As CapaUtil.TellaNoBotonClick
    Friend WithEvents _numericEditorFifth As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _labelThirty As Label
    Friend WithEvents _buttonTwelfth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _noteLabel As Label
    Friend WithEvents _numericEditorSixth As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _labelThirtyTwo As Label
    Friend WithEvents _buttonThirteenth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _summaryLabel As Label
    Friend WithEvents _labelThirtyFive As Label
    Friend WithEvents _seasonTextEditor As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' This binding source is declared right after the season text editor, so that editor can bind
    ''' to it apart from the grids' sources.
    ''' </summary>
    Friend WithEvents _seasonBindingSource As BindingSource
    ''' <summary>
    ''' UltraGridExcelExporter writes an UltraGrid's rows and layout to an Excel workbook, and
    ''' _exportFileDialog declared below can supply the target path.
    ''' </summary>
    Friend WithEvents _excelExporter As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents _buttonFourteenth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _buttonFifteenth As CapaUtil.TellaNoBotonClick
    Friend WithEvents _buttonSixteenth As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' SaveFileDialog only returns a chosen path and does not create the file, so whatever writes
    ''' the export must handle a cancelled dialog or an unwritable location.
    ''' </summary>
    Friend WithEvents _exportFileDialog As SaveFileDialog
    Friend WithEvents _exportLabel As Label
    Friend WithEvents _formatLabelTwentySecond As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _pathLabel As Label
    Friend WithEvents _formatLabelTwentyThird As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _hintLabel As Label
    Friend WithEvents _formatLabelTwentyFourth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalLabel As Label
    Friend WithEvents _formatLabelTwentyFifth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _subtotalLabel As Label
    Friend WithEvents _formatLabelTwentySixth As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _focusHelper As CapaUtil.zClsFoco

    ''' <summary>
    ''' Unlike the controls, this field is private and not WithEvents, and it has no initializer, so
    ''' it is Nothing until other code assigns it. Compare it with Nothing or String.IsNullOrEmpty
    ''' rather than reading it directly.
    ''' </summary>
    Private _selectedFilter As String
    ''' <summary>
    ''' The array also starts as Nothing, so check it before taking its Length or indexing it,
    ''' because an empty array and a never-assigned field are different cases.
    ''' </summary>
    Private _filterValues As String()

End Class
