' Declares, as one part of a partial Windows Forms class marked as designer generated, the
' controls of a form and a handful of private state fields. The controls include a main panel,
' group boxes holding many labels and TellaNoLabelFormat fields, several buttons, a TellaNoGrid
' and two BindingSource components. All of them are declared WithEvents, so methods of the class
' can bind to their events through Handles clauses. The state fields hold a selected grid row, a
' selected TerminalesRow, a string and three Decimal values.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports CapaDatos.DsSujetos
Imports CapaUtil
Imports CapaDatos

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentLabelForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. With WithEvents,
    ''' assigning a different control to one of these fields detaches the Handles-bound handlers
    ''' from the old instance and attaches them to the new one. Replacing a control at run time
    ''' therefore keeps its event wiring, while setting a field to Nothing leaves its handlers with
    ''' no source.
    ''' </summary>
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _printButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _closeButton As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. Its current
    ''' position decides which item those bound controls show, so moving the position changes every
    ''' control bound through this source at once.
    ''' </summary>
    Friend WithEvents _terminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _documentGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _documentLabel1 As System.Windows.Forms.Label
    Friend WithEvents _documentLabel2 As System.Windows.Forms.Label
    Friend WithEvents _documentLabel3 As System.Windows.Forms.Label
    Friend WithEvents _pageGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _countGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _pageLabel1 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel2 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel3 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel4 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel5 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel6 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel7 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel8 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel9 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel10 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel11 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel12 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel13 As System.Windows.Forms.Label
    Friend WithEvents _pageLabel14 As System.Windows.Forms.Label
    ''' <summary>
    ''' These format fields are typed as TellaNoLabelFormat rather than Label. Code that loops over
    ''' the form's labels by type will not reach them.
    ''' </summary>
    Friend WithEvents _pageFormat1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _pageFormat2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _pageFormat3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sizeLabel1 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel2 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel3 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel4 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel5 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel6 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel7 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel8 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel9 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel10 As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel11 As System.Windows.Forms.Label
    Friend WithEvents _sizeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _totalLabel1 As System.Windows.Forms.Label
    Friend WithEvents _totalLabel2 As System.Windows.Forms.Label
    Friend WithEvents _totalLabel3 As System.Windows.Forms.Label
    Friend WithEvents _totalLabel4 As System.Windows.Forms.Label
    Friend WithEvents _totalLabel5 As System.Windows.Forms.Label
    Friend WithEvents _totalLabel6 As System.Windows.Forms.Label
    Friend WithEvents _totalLabel7 As System.Windows.Forms.Label
    Friend WithEvents _marginGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _marginLabel1 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel2 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel3 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel4 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel5 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel6 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel7 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel8 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel9 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel10 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel11 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel12 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel13 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel14 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel15 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel16 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel17 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel18 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel19 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel20 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel21 As System.Windows.Forms.Label
    Friend WithEvents _marginLabel22 As System.Windows.Forms.Label
    ''' <summary>
    ''' These buttons are typed TellaNoBotonSinFoco, unlike the TellaNoBotonClick held in
    ''' _clickButton. Keep that type when adding a button so it matches its siblings.
    ''' </summary>
    Friend WithEvents _actionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _saveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _previewButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _valueFormat1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat6 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat7 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat8 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat9 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat22 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueLabel As System.Windows.Forms.Label
    Friend WithEvents _valueFormat23 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat24 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat25 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat26 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat27 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat28 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _valueFormat29 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _clickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _valueFormat30 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noteLabel1 As System.Windows.Forms.Label
    Friend WithEvents _noteLabel2 As System.Windows.Forms.Label
    Friend WithEvents _noteLabel3 As System.Windows.Forms.Label
    Friend WithEvents _noteLabel4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid has its own BindingSource, declared next, separate from _terminalsBindingSource.
    ''' Repositioning one source does not move the other.
    ''' </summary>
    Friend WithEvents _secondGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _secondBindingSource As System.Windows.Forms.BindingSource

#Region " Atributos "

    ''' <summary>
    ''' A Dim at class level declares a Private field. This reference to an Infragistics
    ''' UltraGridRow starts as Nothing and stays Nothing until code assigns a row, so readers must
    ''' handle the unassigned case.
    ''' </summary>
    Dim _selectedGridRow As UltraGridRow
    ''' <summary>
    ''' Decimal fields default to zero. This value, _unitHeight and _unitSpacing read 0 until they
    ''' are set.
    ''' </summary>
    Dim _unitWidth As Decimal
    ''' <summary>
    ''' A String field defaults to Nothing, not to an empty string. Comparisons and string calls on
    ''' it must allow for that.
    ''' </summary>
    Dim _textValue As String
    Dim _unitHeight As Decimal
    Dim _unitSpacing As Decimal
    ''' <summary>
    ''' A typed row from the DsTerminales dataset that starts as Nothing. Members of the row can
    ''' only be read after a row has been assigned.
    ''' </summary>
    Dim _selectedTerminalRow As CapaDatos.DsTerminales.TerminalesRow

#End Region

End Class
