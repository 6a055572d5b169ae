<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerEditForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _tabBar As CapaUtil.TellaNoPestanya
    Friend WithEvents _sharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _secondTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _thirdTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _fourthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _fifthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxIdentity As System.Windows.Forms.GroupBox
    Friend WithEvents _panelMain As System.Windows.Forms.Panel
    Friend WithEvents _fiscalNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _customersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _customersDataSet As CapaDatos.DsClientes
    Friend WithEvents _codeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _codeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _address2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _addressEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _tradeNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _webEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _emailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _faxEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _phone2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _mobilePhoneEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _landlinePhoneEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _nifEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _provinceEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _townEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _maintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _secondBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _groupBoxShipping As System.Windows.Forms.GroupBox
    Friend WithEvents _shippingMethodEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingEmailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingFaxEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingPhone2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingPhone1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingProvinceEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingTownEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingAddress2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingAddress1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _agencyMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _agencySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _agencyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _shippingTownsButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _shippingPostalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _thirdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _groupBoxDiscounts As System.Windows.Forms.GroupBox
    Friend WithEvents _discountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _surchargeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _onePerNoteCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _sixthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _invoiceCopiesEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _groupBoxBalances As System.Windows.Forms.GroupBox
    Friend WithEvents _pendingInvoicesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _pendingNotesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _pendingOrdersLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _availableCreditLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _maxCreditEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _pendingCreditLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _groupBoxVacations As System.Windows.Forms.GroupBox
    Friend WithEvents _vacationStart4Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationStart3Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationStart2Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationStart1Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd3Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd2Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd1Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd4Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue2Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue1Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue4Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue3Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDays4Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _vacationDays2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _vacationDays3Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _vacationDays1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _noInvoicesOnVacationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _noNotesOnVacationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _noOrdersOnVacationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _groupBoseldaFen As System.Windows.Forms.GroupBox
    Friend WithEvents _ledgerAccountEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _paymentDay2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _withholdingCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _paymentDay1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _withholdingPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _paymentMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _paymentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _representativeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _representativeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _representativeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _representativeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _commissionMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _commissionSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _commissionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _commissionPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _blockEndEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _blockStartEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _blockReasonEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _blockSalesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _minimumToInvoiceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _groupBoxBilling As System.Windows.Forms.GroupBox
    Friend WithEvents _fourthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _seventhTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxTpvBilling As System.Windows.Forms.GroupBox
    Friend WithEvents _tpvBillingOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _groupBoxTraceability As System.Windows.Forms.GroupBox
    Friend WithEvents _traceabilityEmailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityPhone2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityPhone1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityTownEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityAddressEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityManagerEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _traceabilitySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _eighthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxBlocking As System.Windows.Forms.GroupBox
    Friend WithEvents _blockOverCreditCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ninthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxDates As System.Windows.Forms.GroupBox
    Friend WithEvents _firstDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _secondDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _creationDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _countryEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _noEmailDocumentsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blockingPersonEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _commercialWithholdingPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _useDelegationShippingCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _onePerDelegationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _delegationLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _delegationMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _delegationSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _tpvTariffOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _tpvSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _tpvMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _tpvLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _creditRiskEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _groupBoxTpvSettings As System.Windows.Forms.GroupBox
    Friend WithEvents _unvaluedNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _applyTpvOffersCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _priceTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _regularCustomerCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blinkingLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _tpvDocumentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _tpvDocumentSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _tpvDocumentsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _tpvSeriesEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sendAdvertisingEmailCheck As CapaUtil.TellaNoEditorCheck
    Private Label1 As System.Windows.Forms.Label
    Private WebLabel As System.Windows.Forms.Label
    Private E_MailLabel As System.Windows.Forms.Label
    Private FaxLabel As System.Windows.Forms.Label
    Private Telefono2Label As System.Windows.Forms.Label
    Private Tel_MovilLabel As System.Windows.Forms.Label
    Private Tel_FijoLabel As System.Windows.Forms.Label
    Private NifLabel As System.Windows.Forms.Label
    Private ProvinciaLabel As System.Windows.Forms.Label
    Private PoblacionLabel As System.Windows.Forms.Label
    Private Codigo_PostalLabel As System.Windows.Forms.Label
    Private DireccionLabel As System.Windows.Forms.Label
    Private Nombre_ComercialLabel As System.Windows.Forms.Label
    Private Label2 As System.Windows.Forms.Label
    Private TaxIdLabel As System.Windows.Forms.Label
    Private Forma_EnvioLabel As System.Windows.Forms.Label
    Private EMail_EnvioLabel As System.Windows.Forms.Label
    Private ContactLabel As System.Windows.Forms.Label
    Private BankAccountLabel As System.Windows.Forms.Label
    Private BankLabel As System.Windows.Forms.Label
    Private Provincia_EnvioLabel As System.Windows.Forms.Label
    Private MunicipalityLabel As System.Windows.Forms.Label
    Private AddressLabel2 As System.Windows.Forms.Label
    Private Direccion1_EnvioLabel As System.Windows.Forms.Label
    Private DescuentoLabel As System.Windows.Forms.Label
    Private ZipCodeLabel As System.Windows.Forms.Label
    Private CodigoLabel As System.Windows.Forms.Label
    Private Nombre_FiscalLabel As System.Windows.Forms.Label
    Private TaxCodeLabel As System.Windows.Forms.Label
    Private Num_Copias_FraLabel As System.Windows.Forms.Label
    Private DaysExpiry4Label As System.Windows.Forms.Label
    Private DaysExpiry2Label As System.Windows.Forms.Label
    Private DateExpiry4Label As System.Windows.Forms.Label
    Private Dias_Vto_Vacaciones3Label As System.Windows.Forms.Label
    Private DateExpiry2Label As System.Windows.Forms.Label
    Private Dias_Vto_Vacaciones1Label As System.Windows.Forms.Label
    Private Fecha_Vto_Vacaciones3Label As System.Windows.Forms.Label
    Private EndDate4Label As System.Windows.Forms.Label
    Private Fecha_Vto_Vacaciones1Label As System.Windows.Forms.Label
    Private Fecha_Final_Vacaciones3Label As System.Windows.Forms.Label
    Private Fecha_Final_Vacaciones2Label As System.Windows.Forms.Label
    Private Fecha_Final_Vacaciones1Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones4Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones3Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones2Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones1Label As System.Windows.Forms.Label
    Private CreditLabel As System.Windows.Forms.Label
    Private Imp_Max_CreditoLabel As System.Windows.Forms.Label
    Private Total_Credito_PendienteLabel As System.Windows.Forms.Label
    Private Importe_Pendiente_FacturasLabel As System.Windows.Forms.Label
    Private Importe_Pendiente_AlbaranesLabel As System.Windows.Forms.Label
    Private Importe_Pendiente_PedidosLabel As System.Windows.Forms.Label
    Private Fecha_Final_BloqueoLabel As System.Windows.Forms.Label
    Private BlockDateLabel As System.Windows.Forms.Label
    Private MinimumLabel As System.Windows.Forms.Label
    Private CommercialLabel As System.Windows.Forms.Label
    Private Porcen_ComisionLabel As System.Windows.Forms.Label
    Private RepresentanteLabel As System.Windows.Forms.Label
    Private Dia_Pago2Label As System.Windows.Forms.Label
    Private PaymentNoteLabel As System.Windows.Forms.Label
    Private Dia_Pago1Label As System.Windows.Forms.Label
    Private ClaimLabel As System.Windows.Forms.Label
    Private ShipDaysLabel As System.Windows.Forms.Label
    Private Minimo_A_FacturarLabel As System.Windows.Forms.Label
    Private TpvLabel As System.Windows.Forms.Label
    Private Facturar_Desde_Tpv_Que_HacerLabel As System.Windows.Forms.Label
    Private EMail_TrazabilidadLabel As System.Windows.Forms.Label
    Private Telefono2_TrazabilidadLabel As System.Windows.Forms.Label
    Private Telefono1_TrazabilidadLabel As System.Windows.Forms.Label
    Private Poblacion_TrazabilidadLabel As System.Windows.Forms.Label
    Private PostalCodeTrackLabel As System.Windows.Forms.Label
    Private Direccion_TrazabilidadLabel As System.Windows.Forms.Label
    Private Responsable_TrazabilidadLabel As System.Windows.Forms.Label
    Private ObservacionesLabel As System.Windows.Forms.Label
    Private ResponsibleLabel2 As System.Windows.Forms.Label
    Private CreditNoteLabel As System.Windows.Forms.Label
    Private Fecha_AltaLabel As System.Windows.Forms.Label
    Private PaisLabel As System.Windows.Forms.Label
    Private PersonLabel As System.Windows.Forms.Label
    Private Persona_QueEfectua_BloqueoVentasLabel As System.Windows.Forms.Label
    Private BlockTypeLabel As System.Windows.Forms.Label
    Private Porcen_Retencion_ComercialLabel As System.Windows.Forms.Label
    Private RetentionLabel As System.Windows.Forms.Label
    Private Tpv_QueTarifaAplicarLabel As System.Windows.Forms.Label
    Private Label5 As System.Windows.Forms.Label
    Private BillingLabel As System.Windows.Forms.Label
    Private Serie_Venta_TpvLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdLabel As System.Windows.Forms.Label
    Friend WithEvents _tenthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxBank As System.Windows.Forms.GroupBox
    Friend WithEvents _eighthLabel As System.Windows.Forms.Label
    Friend WithEvents _bankCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _bankEmailLabel As System.Windows.Forms.Label
    Friend WithEvents _bankEmailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents _bankPhoneEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankTownLabel As System.Windows.Forms.Label
    Friend WithEvents _bankTownEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankAddressLabel As System.Windows.Forms.Label
    Friend WithEvents _bankAddressEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankNameLabel As System.Windows.Forms.Label
    Friend WithEvents _bankNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fourthLabel As System.Windows.Forms.Label
    Friend WithEvents _ibanStartEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _accountLabel As System.Windows.Forms.Label
    Friend WithEvents _accountEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankAccountCaption As System.Windows.Forms.Label
    Friend WithEvents _sepaPreviousAccountEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaPreviousIbanEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _eleventhLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaBicEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaReceiptStatusOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _twelfthLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaMandateCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaNotifyBankChangeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _thirteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaMandateDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _sepaMandateRefCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _fourteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaCountryCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaNotifyAccountChangeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _toolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents _firstToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _secondToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _thirdToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _firstButton As System.Windows.Forms.Button
    Friend WithEvents _secondButton As System.Windows.Forms.Button
    Friend WithEvents _associatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _hiddenLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _noteWarningsEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _remarksEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _remarksAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _remarksSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _remarksCaption As System.Windows.Forms.Label
    Friend WithEvents _remarksAuxLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _remarksAuxSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _sixteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _tpvSeries3Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _tpvSeries2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _seriesSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _seriesLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _seriesCaption As System.Windows.Forms.Label
    Friend WithEvents _departmentProfileEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _eighteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _cardExpiryEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _nineteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _inactiveReasonEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _inactiveCustomerCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _fifthToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _prepaidCardLocalIdEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _prepaidCaption As System.Windows.Forms.Label
    Friend WithEvents _prepaidNoteLabel As System.Windows.Forms.Label
    Friend WithEvents _documentTypeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents _twentyFirstLabel As System.Windows.Forms.Label
    Friend WithEvents _alternateCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _twentySecondLabel As System.Windows.Forms.Label
    Friend WithEvents _residenceCountryCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents _twentyThirdLabel As System.Windows.Forms.Label
    Friend WithEvents _birthDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _sixthToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _customerTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _transportAgencyCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _customerTariffEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _tariffSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _vatCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _zoneEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _paymentMethodEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _remittanceTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _postalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingPostalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityPostalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _twentyFourthLabel As System.Windows.Forms.Label
    Friend WithEvents _longFiscalNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GridPersonasContacto As CapaUtil.TellaNoGrid
    Friend WithEvents GridClientes_Delegaciones As CapaUtil.TellaNoGrid
    Friend WithEvents GridClientes_PreciosPactadosArticulos As CapaUtil.TellaNoGrid
End Class
