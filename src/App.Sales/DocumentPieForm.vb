' Declares the controls and private state of a designer-generated partial form that inherits
' FormBaseVisualConPie. It holds two binding sources, buttons, labels and a footer panel, plus
' fields for an amount due, a payment date, a selected document, a payment-methods table with a
' current row, a remaining amount, a document type and a table adapter. It holds no logic of its
' own.
Imports CapaDatos
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentPieForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Stays Nothing until something assigns a container to it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method with a Handles clause on this field receive its events, and
    ''' assigning a new object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents _primaryBindingSource As BindingSource
    Friend WithEvents _noFocusButton1 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton2 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton3 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton4 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton5 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton6 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton7 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton8 As TellaNoBotonSinFoco
    Friend WithEvents _lookupBindingSource As BindingSource
    Friend WithEvents _titleLabel As Label
    Friend WithEvents _labelFormat1 As TellaNoLabelFormat
    Friend WithEvents _subtitleLabel As Label
    Friend WithEvents _labelFormat2 As TellaNoLabelFormat
    Friend WithEvents _amountLabel As Label
    Friend WithEvents _dateLabel As Label
    Friend WithEvents _labelFormat3 As TellaNoLabelFormat
    Friend WithEvents _noFocusButton9 As TellaNoBotonSinFoco
    Friend WithEvents Label22 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents _labelFormat4 As TellaNoLabelFormat
    Friend WithEvents _labelFormat5 As TellaNoLabelFormat
    Friend WithEvents _labelFormat6 As TellaNoLabelFormat
    Friend WithEvents _noFocusButton10 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton11 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton12 As TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton13 As TellaNoBotonSinFoco
    Friend WithEvents _labelFormat7 As TellaNoLabelFormat
    Friend WithEvents _footerPanel As Panel
    Friend WithEvents _clickButton1 As TellaNoBotonClick
    Friend WithEvents _noFocusButton14 As TellaNoBotonSinFoco
    Friend WithEvents _clickButton2 As TellaNoBotonClick
    Friend WithEvents _statusLabel As Label
    Friend WithEvents _noteLabel As Label
    Friend WithEvents _labelFormat8 As TellaNoLabelFormat
    Friend WithEvents _infoLabel As Label
    Friend WithEvents _hintLabel As Label
    Friend WithEvents _captionLabel As Label
    Friend WithEvents _labelFormat9 As TellaNoLabelFormat
    ''' <summary>
    ''' Decimal fields start at 0. Decimal keeps base-10 amounts exact, so 0.1 + 0.2 gives exactly
    ''' 0.3.
    ''' </summary>
    Private _amountDue As Decimal
    ''' <summary>
    ''' An unassigned Date holds Date.MinValue, which is 1/1/0001.
    ''' </summary>
    Private _paymentDate As Date
    ''' <summary>
    ''' Nothing until assigned, not an empty string.
    ''' </summary>
    Private _selectedDocument As String
    Private _paymentMethodsTable As DsParametrosTpv.FormasDePagoDataTable
    Private _remainingAmount As Decimal
    ''' <summary>
    ''' Typed row of a FormasDePago table. It is Nothing until assigned.
    ''' </summary>
    Private _currentPaymentMethod As DsParametrosTpv.FormasDePagoRow
    ''' <summary>
    ''' An unassigned enum holds the underlying value 0.
    ''' </summary>
    Private _documentType As ModTiposTpv.TiposDocumento

    Private _tableAdapter As zTableAdapter

End Class
