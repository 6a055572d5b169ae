<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DocumentPrintForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents panelHeader As Panel
    Friend WithEvents labelDocumentNumber As Label
    Friend WithEvents labelCustomer As Label
    Friend WithEvents labelAmount As Label
    Friend WithEvents labelStatus As Label
    Friend WithEvents dsDocumentos As CapaDatos.DsDocumentos
    Friend WithEvents documentsBindingSource As BindingSource
    Friend WithEvents panelPayments As Panel
    Friend WithEvents labelPaymentsHeader As Label
    Friend WithEvents labelPaymentDate As Label
    Friend WithEvents dateLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents labelTotal As Label
    Friend WithEvents labelTaxBase As Label
    Friend WithEvents labelTax As Label
    Friend WithEvents labelDiscount As Label
    Friend WithEvents totalLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents labelNet As Label
    Friend WithEvents netLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents labelBalance As Label
    Friend WithEvents customerCodeEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents panelFooter As Panel
    Friend WithEvents panelButtons As Panel
    Friend WithEvents amountLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents labelCaption As Label
    Friend WithEvents paidLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents label3 As Label
    Friend WithEvents panelSummary As Panel
    Friend WithEvents pendingLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents label6 As Label
    Friend WithEvents changeLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents label2 As Label
    Friend WithEvents label4 As Label
    Friend WithEvents buttonPrint As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonSave As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonCancel As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonClose As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents groupBoxActions As System.Windows.Forms.GroupBox
    Friend WithEvents buttonEmail As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonPreview As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonRefresh As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonCloseOrder As CapaUtil.TellaNoBotonClick
    Friend WithEvents buttonDelete As CapaUtil.TellaNoBotonClick
    Friend WithEvents buttonAddPayment As CapaUtil.TellaNoBotonClick
    Friend WithEvents buttonEditPayment As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonRemovePayment As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonConfirm As CapaUtil.TellaNoBotonClick
    Friend WithEvents buttonBack As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonNext As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents paymentsBindingSource As BindingSource
    Friend WithEvents ogcClien As Label
    Friend WithEvents ogdCP As Label
    Friend WithEvents ogdLoc As Label
    Friend WithEvents ogdProv As Label

    Private _currentHeaderRow As CapaDatos.DsDocumentos.Documentos_CabeceraRow
    Private _paymentsTable As CapaDatos.DsDocumentos.Documentos_PagosDataTable
    Private _totalAmount As Decimal
    Private _tableAdapter As CapaUtil.zTableAdapter
    Private _selectedRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private _selectedKey As Object
    Private _documentDate As Date
    Private _paidAmount As Decimal
    Private _rowIndex As Integer
    Private _balanceAmount As Decimal
    Private _taxAmount As Decimal
    Private _gatewayLineRow As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow
    Private _printerRow As CapaDatos.DsImpresoras.ImpresorasRow
    Private _pendingAmount As Decimal
    Private RowLabels As String()
    Private RowDates As Date()
    Private RowAmounts As Decimal()
    Private RowTaxes As Decimal()
    Private _balances As Decimal()
    Private _roundingAmount As Decimal
    Private _isDirty As Boolean
End Class
