Imports CapaUtil
Imports CapaRecursos
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class PaymentGatewayConfigForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Container for the form's non-visual components, such as the binding sources and file dialogs
    ''' declared below. By Windows Forms designer convention it is disposed along with the form.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every field here is declared WithEvents. If a field is assigned a different instance, any
    ''' handlers attached through Handles clauses move to the new instance and stop receiving events
    ''' from the old one.
    ''' </summary>
    Friend WithEvents _configDataSet As CapaDatos.DsConfigPasarelaPago
    ''' <summary>
    ''' A BindingSource keeps one current Position for every control bound through it, so moving the
    ''' current record on _settingsBindingSource moves it for all of those controls together. The
    ''' class declares ten BindingSource fields: this one plus _bindingSourceA to _bindingSourceI.
    ''' Each keeps a separate position.
    ''' </summary>
    Friend WithEvents _settingsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fields are Friend, so any code in the same assembly can read or replace these controls.
    ''' Renaming one breaks every Handles clause and outside reference that uses the old name.
    ''' </summary>
    Friend WithEvents _terminalEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Controls placed on an UltraTabSharedControlsPage are shown on every tab of their tab
    ''' control, not only on the selected one.
    ''' </summary>
    Friend WithEvents _sharedTabPage As UltraTabSharedControlsPage
    ''' <summary>
    ''' TellaNoToolStrip and the other TellaNo types come from CapaUtil. The BotonNaranja buttons
    ''' further down come from CapaRecursos. Both namespaces are imported above, so an unqualified
    ''' type name here could resolve through either one.
    ''' </summary>
    Friend WithEvents _toolStrip As CapaUtil.TellaNoToolStrip
    ''' <summary>
    ''' Nothing in the declarations ties a numbered caption label to a particular editor, and the
    ''' number in the name says nothing about the field declared next to it. Before reusing or
    ''' renaming one, confirm which editor it captions from its position and text on the form.
    ''' </summary>
    Friend WithEvents _captionLabel1 As System.Windows.Forms.Label
    Friend WithEvents _textEditorA As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _tcodEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _captionLabel2 As System.Windows.Forms.Label
    Friend WithEvents _paytefServerLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The port is held in a TellaNoEditorNumerico, while the server field next to it is a
    ''' TellaNoEditorTexto. The same split between a text address and a numeric port is repeated by
    ''' _cyteviaPayIpEditor and _cyteviaPayPortEditor further down.
    ''' </summary>
    Friend WithEvents _portEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _paytefPortLabel As System.Windows.Forms.Label
    Friend WithEvents _serverEditor As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' This check box is an Infragistics UltraCheckEditor rather than a CapaUtil.TellaNoEditorCheck
    ''' like the other checks. Code that handles it cannot rely on members that exist only on the
    ''' CapaUtil type.
    ''' </summary>
    Friend WithEvents _paytefAdvancedOptionsCheck As UltraCheckEditor
    ''' <summary>
    ''' _panelB is a plain Panel. Hiding or disabling a Panel hides or disables every child control
    ''' inside it, and the children are positioned relative to the panel, not to the form.
    ''' </summary>
    Friend WithEvents _panelB As System.Windows.Forms.Panel
    Friend WithEvents _checkEditorA As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Each of these per-service check boxes is a separate field holding a separate value. Nothing
    ''' in the declarations makes them mutually exclusive, so several can be ticked at once unless
    ''' code elsewhere prevents it.
    ''' </summary>
    Friend WithEvents _orxActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _cyteviaPayActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _timeoutEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _paytefTimeoutLabel As System.Windows.Forms.Label
    Friend WithEvents _tpvpcActiveCheck As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' For this group the terminal is a numeric editor, while the merchant and key fields are text
    ''' editors. The same numeric terminal with text merchant and key pattern is used by
    ''' _redsysWebTerminalEditor and its neighbours.
    ''' </summary>
    Friend WithEvents _tpvpcTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _captionLabel3 As System.Windows.Forms.Label
    Friend WithEvents _tpvpcKeyEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _tpvpcTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents _captionLabel4 As System.Windows.Forms.Label
    Friend WithEvents _tpvpcMerchantEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _logEnableCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _tabPageA As UltraTabPageControl
    Friend WithEvents _tabPageB As UltraTabPageControl
    ''' <summary>
    ''' Nine TellaNoGrid fields are declared, _gridA to _gridI, against ten BindingSource fields. A
    ''' grid and a binding source that share a letter are not thereby shown to be bound to each
    ''' other.
    ''' </summary>
    Friend WithEvents _gridA As CapaUtil.TellaNoGrid
    Friend WithEvents _gridB As CapaUtil.TellaNoGrid
    Friend WithEvents _bindingSourceA As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' _payDeskGroup, _googlePayGroup, _applePayGroup and the lettered group boxes are plain
    ''' GroupBox containers. Disabling a GroupBox disables every control inside it, which makes it a
    ''' convenient unit for switching a whole section on or off.
    ''' </summary>
    Friend WithEvents _payDeskGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _cyteviaPayCertificateEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _clickButtonA As CapaUtil.TellaNoBotonClick
    Friend WithEvents _cyteviaPayCertificateLabel As System.Windows.Forms.Label
    Friend WithEvents _cyteviaPayIpEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _cyteviaPayPortLabel As System.Windows.Forms.Label
    Friend WithEvents _cyteviaPayPortEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Two OpenFileDialog fields are declared: this one and _openFileDialog2. Each keeps its own
    ''' FileName, Filter and InitialDirectory between ShowDialog calls, so a choice made through one
    ''' does not change the other.
    ''' </summary>
    Friend WithEvents _openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _paytefWebTcodEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _captionLabel5 As System.Windows.Forms.Label
    Friend WithEvents _paytefWebPasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _captionLabel6 As System.Windows.Forms.Label
    Friend WithEvents _paytefWebUserEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _paytefWebUserLabel As System.Windows.Forms.Label
    Friend WithEvents _paytefWebActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _googlePayGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _applePayGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _redsysWebMerchantEditor As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The terminal here is a TellaNoEditorNumerico, while the merchant and key editors around it
    ''' are TellaNoEditorTexto.
    ''' </summary>
    Friend WithEvents _redsysWebTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _captionLabel7 As System.Windows.Forms.Label
    Friend WithEvents _redsysWebKeyEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _captionLabel8 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel9 As System.Windows.Forms.Label
    Friend WithEvents _redsysWebActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _googlePayMerchantEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _googlePayMerchantLabel As System.Windows.Forms.Label
    Friend WithEvents _applePayMerchantEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _captionLabel10 As System.Windows.Forms.Label
    ''' <summary>
    ''' An UltraTabPageControl holds the controls of one tab only. Moving a control from a page like
    ''' this to a shared controls page makes it appear on every tab of that tab control.
    ''' </summary>
    Friend WithEvents _tabPageC As UltraTabPageControl
    Friend WithEvents _gridC As CapaUtil.TellaNoGrid
    Friend WithEvents _bindingSourceB As System.Windows.Forms.BindingSource
    Friend WithEvents _checkEditorB As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _clearClientEditor, _clearPortEditor, _clearStoreEditor and _clearTpvEditor are all
    ''' TellaNoEditorNumerico. _bindingSourceC is declared in the middle of them, so declaration
    ''' order here does not group fields by what they belong to.
    ''' </summary>
    Friend WithEvents _clearClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _bindingSourceC As System.Windows.Forms.BindingSource
    Friend WithEvents _clearPortEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _clearStoreEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _clearTpvEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _checkEditorC As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _openFileDialog2 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' TellaNoPestanya is written unqualified here and resolves through Imports CapaUtil. _tabControlF
    ''' names the same type with the full CapaUtil prefix.
    ''' </summary>
    Friend WithEvents _tabControlA As TellaNoPestanya
    ''' <summary>
    ''' Each TellaNoPestanya has its own shared controls page, so a control added here appears on every
    ''' tab of _tabControlA only, not on the other tab controls.
    ''' </summary>
    Friend WithEvents _sharedTabPageB As UltraTabSharedControlsPage
    ''' <summary>
    ''' The UltraTabPageControl fields run from _tabPageA to _tabPageX, 24 in all, and six
    ''' TellaNoPestanya fields are declared (_tabControlA to _tabControlF). The letters follow
    ''' declaration order and do not show which page belongs to which tab control.
    ''' </summary>
    Friend WithEvents _tabPageD As UltraTabPageControl
    Friend WithEvents _tabControlB As TellaNoPestanya
    Friend WithEvents _sharedTabPageC As UltraTabSharedControlsPage
    Friend WithEvents _tabPageE As UltraTabPageControl
    Friend WithEvents _tabControlC As TellaNoPestanya
    Friend WithEvents _tabPageF As UltraTabPageControl
    Friend WithEvents _tabPageG As UltraTabPageControl
    Friend WithEvents _groupA As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' _directPaymentCheck is a TellaNoEditorCheck, unlike the UltraCheckEditor and plain CheckBox
    ''' fields described above.
    ''' </summary>
    Friend WithEvents _directPaymentCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _groupB As System.Windows.Forms.GroupBox
    Friend WithEvents _captionLabel11 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel12 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel13 As System.Windows.Forms.Label
    Friend WithEvents _ticketHeaderLine3Label As System.Windows.Forms.Label
    Friend WithEvents _ticketHeaderLine3Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _ticketHeaderCenter2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderExpanded3Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderExpanded2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderCenter3Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderCenter5Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderLine2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _ticketHeaderLine4Label As System.Windows.Forms.Label
    Friend WithEvents _ticketHeaderExpanded5Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderLine2Label As System.Windows.Forms.Label
    Friend WithEvents _ticketHeaderLine4Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _ticketHeaderLine5Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _ticketHeaderCenter1Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderExpanded4Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderLine5Label As System.Windows.Forms.Label
    Friend WithEvents _ticketHeaderExpanded1Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ticketHeaderLine1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _ticketHeaderCenter4Check As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _noPrintTicketCheck is declared right after the header controls but is a separate
    ''' TellaNoEditorCheck. Its value is independent of the ten header checks.
    ''' </summary>
    Friend WithEvents _noPrintTicketCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _tabPageH As UltraTabPageControl
    Friend WithEvents _tabPageI As UltraTabPageControl
    Friend WithEvents _tabPageJ As UltraTabPageControl
    Friend WithEvents _tabPageK As UltraTabPageControl
    Friend WithEvents _tabPageL As UltraTabPageControl
    Friend WithEvents _tabControlD As TellaNoPestanya
    Friend WithEvents _sharedTabPageD As UltraTabSharedControlsPage
    Friend WithEvents _tabPageM As UltraTabPageControl
    Friend WithEvents _tabPageN As UltraTabPageControl
    Friend WithEvents _tabPageO As UltraTabPageControl
    Friend WithEvents _gridD As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' Nine CapaRecursos.BotonNaranja buttons are declared: this one, _buttonA to _buttonF, and the
    ''' two Dojo buttons. They are a different type from the CapaUtil.TellaNoBotonClick in
    ''' _clickButtonA, so a handler written for one cannot assume members of the other.
    ''' </summary>
    Friend WithEvents _paytefPrintTestButton As CapaRecursos.BotonNaranja
    Friend WithEvents _buttonA As CapaRecursos.BotonNaranja
    Friend WithEvents _buttonB As CapaRecursos.BotonNaranja
    Friend WithEvents _buttonC As CapaRecursos.BotonNaranja
    Friend WithEvents _captionLabel14 As System.Windows.Forms.Label
    ''' <summary>
    ''' _comboEditorA and _comboEditorB are CapaUtil.TellaNoEditorCombo, the only combo editors
    ''' declared in this class.
    ''' </summary>
    Friend WithEvents _comboEditorA As CapaUtil.TellaNoEditorCombo
    Friend WithEvents _paytefReceiptCustomerLabel As System.Windows.Forms.Label
    Friend WithEvents _comboEditorB As CapaUtil.TellaNoEditorCombo
    Friend WithEvents _tabPageP As UltraTabPageControl
    Friend WithEvents _ecopaynetWebActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _captionLabel15 As System.Windows.Forms.Label
    ''' <summary>
    ''' The password and user fields here are both TellaNoEditorTexto, the same type as the
    ''' _paytefWeb user and password pair above.
    ''' </summary>
    Friend WithEvents _ecopaynetWebPasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _ecopaynetWebUserEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _captionLabel16 As System.Windows.Forms.Label
    Friend WithEvents _buttonD As CapaRecursos.BotonNaranja
    Friend WithEvents _captionLabel17 As System.Windows.Forms.Label
    Friend WithEvents _tabPageQ As UltraTabPageControl
    Friend WithEvents _tabControlE As TellaNoPestanya
    Friend WithEvents _sharedTabPageE As UltraTabSharedControlsPage
    Friend WithEvents _tabPageR As UltraTabPageControl
    Friend WithEvents _buttonE As CapaRecursos.BotonNaranja
    Friend WithEvents _gridE As CapaUtil.TellaNoGrid
    Friend WithEvents _bindingSourceD As System.Windows.Forms.BindingSource
    Friend WithEvents _tabPageS As UltraTabPageControl
    Friend WithEvents _multiSafePayActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _captionLabel18 As System.Windows.Forms.Label
    ''' <summary>
    ''' The API key editor is a TellaNoEditorTexto. Like the other key editors in this class, it is
    ''' declared as a text field.
    ''' </summary>
    Friend WithEvents _multiSafePayApiKeyEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _captionLabel19 As System.Windows.Forms.Label
    Friend WithEvents _tabPageT As UltraTabPageControl
    Friend WithEvents _gridF As CapaUtil.TellaNoGrid
    Friend WithEvents _tabPageU As UltraTabPageControl
    Friend WithEvents _panelC As System.Windows.Forms.Panel
    ''' <summary>
    ''' _panelC is the second plain Panel declared, after _panelB. Its children follow it when it is
    ''' hidden, disabled or moved.
    ''' </summary>
    Friend WithEvents _captionLabel20 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a plain System.Windows.Forms.TextBox rather than a CapaUtil editor, as are
    ''' _dojoAccountNameTextBox and _dojoPacTerminalIdTextBox. Any behaviour those editor types add
    ''' does not apply to these three boxes.
    ''' </summary>
    Friend WithEvents _textBoxA As System.Windows.Forms.TextBox
    Friend WithEvents _bindingSourceE As System.Windows.Forms.BindingSource
    Friend WithEvents _dojoAccountNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _buttonF As CapaRecursos.BotonNaranja
    Friend WithEvents _dojoDebugTestDataButton As CapaRecursos.BotonNaranja
    ''' <summary>
    ''' _bindingSourceF is declared between the Dojo buttons and the Dojo text box, not next to any
    ''' grid field.
    ''' </summary>
    Friend WithEvents _bindingSourceF As System.Windows.Forms.BindingSource
    Friend WithEvents _dojoPacTerminalIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _groupC As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This is a plain System.Windows.Forms.CheckBox, not a CapaUtil.TellaNoEditorCheck, so its value
    ''' is read through the standard Checked and CheckState members.
    ''' </summary>
    Friend WithEvents _checkBoxA As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' _dojoTerminalListButton is a BotonNaranja like _dojoDebugTestDataButton, so both expose the
    ''' same members to their handlers.
    ''' </summary>
    Friend WithEvents _dojoTerminalListButton As CapaRecursos.BotonNaranja
    Friend WithEvents _groupD As System.Windows.Forms.GroupBox
    Friend WithEvents _groupE As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' _optionEditorA is the only CapaUtil.TellaNoEditorOption declared in this class.
    ''' </summary>
    Friend WithEvents _optionEditorA As CapaUtil.TellaNoEditorOption
    Friend WithEvents _tabPageV As UltraTabPageControl
    Friend WithEvents _groupF As System.Windows.Forms.GroupBox
    Friend WithEvents _gridG As CapaUtil.TellaNoGrid
    Friend WithEvents _bindingSourceG As System.Windows.Forms.BindingSource
    Friend WithEvents _tabControlF As CapaUtil.TellaNoPestanya
    Friend WithEvents _sharedTabPageF As UltraTabSharedControlsPage
    Friend WithEvents _tabPageW As UltraTabPageControl
    Friend WithEvents _tabPageX As UltraTabPageControl
    ''' <summary>
    ''' _gridG, _gridH and _gridI are each declared directly before the BindingSource with the same
    ''' letter.
    ''' </summary>
    Friend WithEvents _gridH As CapaUtil.TellaNoGrid
    Friend WithEvents _bindingSourceH As System.Windows.Forms.BindingSource
    Friend WithEvents _gridI As CapaUtil.TellaNoGrid
    Friend WithEvents _bindingSourceI As System.Windows.Forms.BindingSource
End Class
