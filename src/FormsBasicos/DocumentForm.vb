' Holds the designer-managed declarations of a partial form: controls and bindings declared
' WithEvents, so the class can handle their events with Handles clauses, plus plain fields for
' working state.
Imports CapaUtil

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _pagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    Friend WithEvents _firstGrid As TellaNoGrid
    Friend WithEvents _secondGrid As TellaNoGrid
    Friend WithEvents _optionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents _pictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _photoBinding As TellaNoPictureBinding
    Friend WithEvents _actionPanel As System.Windows.Forms.Panel

    ''' <summary>
    ''' Dim fields at class level are Private and, unlike the controls above, are not WithEvents, so
    ''' their events cannot be handled with Handles clauses.
    ''' </summary>
    Dim _amount As Decimal
    Dim _documentTableAdapter As CapaUtil.zTableAdapter
    ''' <summary>
    ''' Both row fields start as Nothing until assigned.
    ''' </summary>
    Dim _firstRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Dim _secondRow As Infragistics.Win.UltraWinGrid.UltraGridRow

End Class
