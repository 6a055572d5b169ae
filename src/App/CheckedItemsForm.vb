' Declares the state of a partial form class derived from CapaUtil.FormBaseVisualConPie: ten
' CheckedListBox controls, seven panels, six buttons and a text editor, plus two-dimensional
' Boolean and String arrays and three scalar fields.
Imports System.Windows.Forms
Imports CapaDatos

Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because these fields are declared WithEvents, any method with a Handles clause on them is
    ''' wired automatically, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents _clickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _passWordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _optionList1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _optionList2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _optionPanel2 As System.Windows.Forms.Panel
    Friend WithEvents _optionList3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _optionPanel3 As System.Windows.Forms.Panel
    Friend WithEvents _optionList4 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _optionPanel4 As System.Windows.Forms.Panel
    Friend WithEvents _optionList5 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _optionPanel5 As System.Windows.Forms.Panel
    Friend WithEvents _optionList6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _optionPanel6 As System.Windows.Forms.Panel
    Friend WithEvents _optionList7 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _optionPanel7 As System.Windows.Forms.Panel
    Friend WithEvents _optionList8 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _button1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _button2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _button3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _button4 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _optionPanel8 As System.Windows.Forms.Panel
    Friend WithEvents _optionList9 As System.Windows.Forms.CheckedListBox
    Friend WithEvents _button5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _optionList10 As System.Windows.Forms.CheckedListBox
    Private _components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' These arrays are declared without bounds, so each stays Nothing until it is dimensioned with
    ''' ReDim or assigned, and indexing one before that throws NullReferenceException.
    ''' </summary>
    Private _itemStates(,) As Boolean
    Private _checkedItems(,) As Boolean
    Private _firstListStates(,) As Boolean
    Private _invoicingAccess(,) As Boolean
    Private _posAccess(,) As Boolean
    Private _checkStates(,) As Boolean
    Private _configAccess(,) As Boolean
    Private _checkStates2(,) As Boolean
    Private _communicationAccess(,) As Boolean
    ''' <summary>
    ''' After ReDim, each element of this array starts as Nothing rather than an empty string.
    ''' </summary>
    Private _passwords(,) As String
    Private _managementAccess(,) As Boolean
    Private _stateGrid11(,) As Boolean
    ''' <summary>
    ''' These fields start at 0, Nothing and 0 until code assigns them.
    ''' </summary>
    Private _lastIndex As Integer
    Private _currentText As String
    Private _profileKind As Integer


End Class
