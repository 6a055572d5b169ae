<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ArticleForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _sharedControlsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _codeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _tabPageOne As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageTwo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageThree As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageFour As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageFive As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageSix As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _parametersGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _secondGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _gridOne As CapaUtil.TellaNoGrid
    Friend WithEvents _prefixTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _exportConfigDataSet As CapaDatos.DsConfigExport
    Friend WithEvents _endTermNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditorOne As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _descriptionTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _numericEditorTwo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _gridTwo As CapaUtil.TellaNoGrid
    Friend WithEvents _gridThree As CapaUtil.TellaNoGrid
    Friend WithEvents _gridFour As CapaUtil.TellaNoGrid
    Friend WithEvents _gridFive As CapaUtil.TellaNoGrid
    Friend WithEvents _gridSix As CapaUtil.TellaNoGrid
    Friend WithEvents _gridSeven As CapaUtil.TellaNoGrid
    Friend WithEvents _gridEight As CapaUtil.TellaNoGrid
    Friend WithEvents _gridNine As CapaUtil.TellaNoGrid
    Friend WithEvents _gridTen As CapaUtil.TellaNoGrid
    Friend WithEvents _folderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents _optionTypeEditor As CapaUtil.TellaNoEditorOption
    Friend WithEvents _filesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _caCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _subfoldersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _familyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _departmentCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _providerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _invoiceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _extraCheckBoxOne As System.Windows.Forms.CheckBox
    Friend WithEvents _articlesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _customersDebtCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _extraCheckBoxTwo As System.Windows.Forms.CheckBox
    Friend WithEvents _tabPageSeven As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageEight As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageNine As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageTen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageEleven As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageTwelve As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageThirteen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageFourteen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageFifteen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageSixteen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _gridEleven As CapaUtil.TellaNoGrid
    Friend WithEvents _gridTwelve As CapaUtil.TellaNoGrid
    Friend WithEvents _gridThirteen As CapaUtil.TellaNoGrid
    Friend WithEvents _gridFourteen As CapaUtil.TellaNoGrid
    Friend WithEvents _gridFifteen As CapaUtil.TellaNoGrid
    Friend WithEvents _gridSixteen As CapaUtil.TellaNoGrid
    Friend WithEvents _gridSeventeen As CapaUtil.TellaNoGrid
    Friend WithEvents _gridEighteen As CapaUtil.TellaNoGrid
    Friend WithEvents _gridNineteen As CapaUtil.TellaNoGrid
    Friend WithEvents _gridTwenty As CapaUtil.TellaNoGrid
    Friend WithEvents _gridTwentyOne As CapaUtil.TellaNoGrid
    Friend WithEvents _alCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _extraCheckBoxThree As System.Windows.Forms.CheckBox
    Friend WithEvents _faCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _tmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _tbCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _tabPageSeventeen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _gridTwentyTwo As CapaUtil.TellaNoGrid
    Friend WithEvents _pointsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _extraLabelOne As System.Windows.Forms.Label
    Friend WithEvents _extraLabelTwo As System.Windows.Forms.Label
    Friend WithEvents _extraLabelThree As System.Windows.Forms.Label
    Friend WithEvents _extraLabelFour As System.Windows.Forms.Label
    Friend WithEvents _extraLabelFive As System.Windows.Forms.Label
    Friend WithEvents _extraLabelSix As System.Windows.Forms.Label
    Friend WithEvents _extraLabelSeven As System.Windows.Forms.Label
    Friend WithEvents _extraLabelEight As System.Windows.Forms.Label
    Friend WithEvents _extraLabelNine As System.Windows.Forms.Label
    Friend WithEvents _extraLabelTen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelEleven As System.Windows.Forms.Label
    Friend WithEvents _extraLabelTwelve As System.Windows.Forms.Label
    Friend WithEvents _extraLabelThirteen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelFourteen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelFifteen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelSixteen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelSeventeen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelEighteen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelNineteen As System.Windows.Forms.Label
    Friend WithEvents _extraLabelTwenty As System.Windows.Forms.Label
    Friend WithEvents _codeLabel As System.Windows.Forms.Label
    Friend WithEvents _descriptionLabel As System.Windows.Forms.Label
    Friend WithEvents _extraLabelTwentyOne As System.Windows.Forms.Label
    Friend WithEvents _extraLabelTwentyTwo As System.Windows.Forms.Label
    Friend WithEvents _extraGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _textEditorOne As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _searchButtonOne As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThree As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFour As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFive As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSix As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSeven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonEight As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonNine As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonEleven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwelve As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFourteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFifteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSixteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSeventeen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonEighteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonNineteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwenty As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentyOne As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentyTwo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentyThree As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentyFour As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentyFive As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentySix As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentySeven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentyEight As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonTwentyNine As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirty As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtyOne As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtyTwo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtyThree As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtyFour As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtyFive As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtySix As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtySeven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtyEight As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonThirtyNine As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonForty As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortyOne As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortyTwo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortyThree As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortyFour As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortyFive As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortySix As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortySeven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _secondPanel As System.Windows.Forms.Panel
    Friend WithEvents _extraCheckBoxFour As System.Windows.Forms.CheckBox
    Friend WithEvents _tabPageEighteen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _searchButtonFortyEight As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFortyNine As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFifty As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFiftyOne As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _gridFiftyTwo As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelTwentyThree As System.Windows.Forms.Label
    Friend WithEvents _gridFiftyThree As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelTwentyFour As System.Windows.Forms.Label
    Friend WithEvents _textEditorTwo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _toolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents _toolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _facvCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _tabPageNineteen As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _gridFiftyFour As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelTwentyFive As System.Windows.Forms.Label
    Friend WithEvents _searchButtonFiftyFive As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFiftySix As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFiftySeven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonFiftyEight As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _gridFiftyNine As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelTwentySix As System.Windows.Forms.Label
    Friend WithEvents _gridSixty As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelTwentySeven As System.Windows.Forms.Label
    Friend WithEvents _searchButtonSixty As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSixtyOne As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _includeSeriesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _stockGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _documentsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents _gridSixtyTwo As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelTwentyEight As System.Windows.Forms.Label
    Friend WithEvents _gridSixtyThree As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelTwentyNine As System.Windows.Forms.Label
    Friend WithEvents _gridSixtyFour As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelThirty As System.Windows.Forms.Label
    Friend WithEvents _gridSixtyFive As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelThirtyOne As System.Windows.Forms.Label
    Friend WithEvents _gridSixtySix As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelThirtyTwo As System.Windows.Forms.Label
    Friend WithEvents _extraCheckBoxFive As System.Windows.Forms.CheckBox
    Friend WithEvents _tabPageTwenty As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _searchButtonSixtyTwo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSixtyThree As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _gridSixtySeven As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelThirtyThree As System.Windows.Forms.Label
    Friend WithEvents _searchButtonSixtyFour As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSixtyFive As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _gridSixtyEight As CapaUtil.TellaNoGrid
    Friend WithEvents _extraLabelThirtyFour As System.Windows.Forms.Label
    Friend WithEvents _subLinesDocumentsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _gridSixtyNine As CapaUtil.TellaNoGrid
    Friend WithEvents _searchButtonSeventy As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButtonSeventyOne As CapaUtil.TellaNoBotonBuscador

#Region " Variables "

    Private _isLoading As Boolean

    Private _selectorTableOne As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableTwo As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFa1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbkv1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAl1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableSix As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableSeven As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFa2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbkv2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAl2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableEleven As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableTwelve As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFa3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbkv3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAl3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable

    Private _stateFlagOne As Boolean
    Private _stateFlagTwo As Boolean
    Private _stateFlagThree As Boolean
    Private _stateFlagFour As Boolean
    Private _stateFlagFive As Boolean

    Private _selectorAbka As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorClientesSdo As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorArticulos As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbjz1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFac1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorProv As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorDep As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFam As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorSubf As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbpb1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbpb2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorCa As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorPuntos As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbnr1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbnr2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFacv1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFacv2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFacv3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFac2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbjz2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable

    Private _stateFlagSix As Boolean
    Private _stateFlagSeven As Boolean
    Private _stateFlagEight As Boolean
    Private _stateFlagNine As Boolean
    Private _stateFlagTen As Boolean
    Private _stateFlagEleven As Boolean
    Private _stateFlagTwelve As Boolean
    Private _stateFlagThirteen As Boolean
    Private _stateFlagFourteen As Boolean
    Private _stateFlagFifteen As Boolean
    Private _stateFlagSixteen As Boolean
    Private _stateFlagSeventeen As Boolean
    Private _stateFlagEighteen As Boolean
    Private _stateFlagNineteen As Boolean

#End Region

End Class
