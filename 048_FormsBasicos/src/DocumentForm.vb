Imports CapaUtil

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new instance moves those
    ''' handlers to it, and setting a field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _firstClickButton As TellaNoBotonClick
    Friend WithEvents _secondClickButton As TellaNoBotonClick
    Friend WithEvents _firstLabelFormat As TellaNoLabelFormat
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _secondLabelFormat As TellaNoLabelFormat
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _documentsDataSet As CapaDatos.DsDocumentos
    Friend WithEvents _documentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _pagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _firstNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _secondNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _thirdNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _fourthNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    Friend WithEvents _fifthNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _sixthNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _seventhNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _eighthNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _firstGrid As TellaNoGrid
    Friend WithEvents _secondGrid As TellaNoGrid
    Friend WithEvents _ninthNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _tenthNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _optionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents _thirdClickButton As TellaNoBotonClick
    Friend WithEvents _pictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _fourthClickButton As TellaNoBotonClick
    Friend WithEvents _thirdLabelFormat As TellaNoLabelFormat
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _photoBinding As TellaNoPictureBinding
    Friend WithEvents _eleventhNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _twelfthNoFocusButton As TellaNoBotonSinFoco
    Friend WithEvents _footerPanel As System.Windows.Forms.Panel
    Friend WithEvents _actionPanel As System.Windows.Forms.Panel

    ''' <summary>
    ''' Decimal keeps the amount exact in base ten, so 0.1 plus 0.2 gives 0.3 with no binary
    ''' rounding. It holds zero until assigned.
    ''' </summary>
    Dim _amount As Decimal
    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to this adapter's events.
    ''' </summary>
    Dim _documentTableAdapter As CapaUtil.zTableAdapter
    ''' <summary>
    ''' Both rows stay Nothing until assigned, so every use must allow for the unset case.
    ''' </summary>
    Dim _firstRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Dim _secondRow As Infragistics.Win.UltraWinGrid.UltraGridRow

End Class
