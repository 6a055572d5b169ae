<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ContentPanelForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the IContainer interface and declared Private, so only code inside this partial
    ''' class can assign or read it, and it stays Nothing until that code does.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared WithEvents, so assigning a new instance moves any Handles-clause
    ''' handlers from the old object to the new one. Assigning Nothing detaches them, and those
    ''' events stop reaching this form.
    ''' </summary>
    Friend WithEvents comandasDataSet As CapaDatos.DsComandas
    ''' <summary>
    ''' A BindingSource keeps a current-row position over its DataSource, and every control bound
    ''' through the same instance follows that position, so replacing this object changes what all
    ''' of those controls show at once.
    ''' </summary>
    Friend WithEvents comandasBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This typed DataSet is a separate instance from comandasDataSet, so rows held in one are not
    ''' visible through the other unless code copies them across.
    ''' </summary>
    Friend WithEvents fastFoodsDataSet As CapaDatos.DsFastFoods
    ''' <summary>
    ''' Like comandasBindingSource, this field and the next one start as Nothing, so binding any
    ''' control through them needs an instance assigned first.
    ''' </summary>
    Friend WithEvents orderItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tablesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A shared-controls page of an UltraTabControl hosts controls that appear on every tab, unlike
    ''' pageOne and pageTwo, whose controls show only while their own tab is selected.
    ''' </summary>
    Friend WithEvents sharedControlsTab As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' Friend gives every type in the same assembly direct access to these controls, so renaming or
    ''' retyping one of them can break code outside this class.
    ''' </summary>
    Friend WithEvents mainPanel As System.Windows.Forms.Panel
    Friend WithEvents headerLabel As System.Windows.Forms.Label
    Friend WithEvents totalOneLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents subtotalOneLabel As CapaUtil.TellaNoLabelFormat
    ''' <summary>
    ''' This editor and discountCheckEditor are separate controls, so their checked states are
    ''' independent, and nothing declared here ties one to the other.
    ''' </summary>
    Friend WithEvents taxCheckEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents labelOne As System.Windows.Forms.Label
    Friend WithEvents labelTwo As System.Windows.Forms.Label
    Friend WithEvents labelThree As System.Windows.Forms.Label
    Friend WithEvents labelFour As System.Windows.Forms.Label
    Friend WithEvents amountFormatOne As CapaUtil.TellaNoLabelFormat
    Friend WithEvents amountFormatTwo As CapaUtil.TellaNoLabelFormat
    Friend WithEvents amountFormatThree As CapaUtil.TellaNoLabelFormat
    ''' <summary>
    ''' A Panel is a container, so hiding or disposing panelTwo also hides or disposes every control
    ''' placed in its Controls collection.
    ''' </summary>
    Friend WithEvents panelTwo As System.Windows.Forms.Panel
    Friend WithEvents valueFormatOne As CapaUtil.TellaNoLabelFormat
    Friend WithEvents saveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents cancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents printButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents deleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents editButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents selectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents closeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents panelThree As System.Windows.Forms.Panel
    Friend WithEvents valueFormatTwo As CapaUtil.TellaNoLabelFormat
    Friend WithEvents valueFormatThree As CapaUtil.TellaNoLabelFormat
    Friend WithEvents searchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents clearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents refreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents exportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents panelFour As System.Windows.Forms.Panel
    Friend WithEvents firstItemButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents previousItemButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents nextItemButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents lastItemButton As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' An UltraTabPageControl holds the controls of one tab, so moving a control from this page to
    ''' sharedControlsTab makes it appear on every tab instead of just this one.
    ''' </summary>
    Friend WithEvents pageOne As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents panelFive As System.Windows.Forms.Panel
    Friend WithEvents detailFormatOne As CapaUtil.TellaNoLabelFormat
    Friend WithEvents detailFormatTwo As CapaUtil.TellaNoLabelFormat
    Friend WithEvents addItemButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents removeItemButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents moveUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents moveDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents panelSix As System.Windows.Forms.Panel
    Friend WithEvents confirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents cancelItemButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents resetButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents extraButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents panelSeven As System.Windows.Forms.Panel
    Friend WithEvents summaryLabel As System.Windows.Forms.Label
    Friend WithEvents totalTwoLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents totalTwoFormat As CapaUtil.TellaNoLabelFormat
    ''' <summary>
    ''' Checked state here starts at the control's default until something sets it, so code that
    ''' reads it before the form is shown sees that default.
    ''' </summary>
    Friend WithEvents discountCheckEditor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents noteLabel As System.Windows.Forms.Label
    Friend WithEvents dateLabel As System.Windows.Forms.Label
    Friend WithEvents timeLabel As System.Windows.Forms.Label
    Friend WithEvents tableLabel As System.Windows.Forms.Label
    Friend WithEvents formatOne As CapaUtil.TellaNoLabelFormat
    Friend WithEvents formatTwo As CapaUtil.TellaNoLabelFormat
    Friend WithEvents formatThree As CapaUtil.TellaNoLabelFormat
    Friend WithEvents panelEight As System.Windows.Forms.Panel
    Friend WithEvents formatFour As CapaUtil.TellaNoLabelFormat
    Friend WithEvents openButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents printTicketButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents reprintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents voidButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents applyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents backButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents nextButton As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' This is the second tab page declared, and it is separate from pageOne, so a control can
    ''' belong to only one of the two pages at a time.
    ''' </summary>
    Friend WithEvents pageTwo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents formatFive As CapaUtil.TellaNoLabelFormat
    Friend WithEvents actionButtonOne As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents actionButtonTwo As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents statusLabel As System.Windows.Forms.Label
    Friend WithEvents formatSix As CapaUtil.TellaNoLabelFormat
    Friend WithEvents capacityLabel As System.Windows.Forms.Label
    Friend WithEvents seatLabel As System.Windows.Forms.Label
    Friend WithEvents formatSeven As CapaUtil.TellaNoLabelFormat
    Friend WithEvents formatEight As CapaUtil.TellaNoLabelFormat
    Friend WithEvents formatNine As CapaUtil.TellaNoLabelFormat
    Friend WithEvents formatTen As CapaUtil.TellaNoLabelFormat
    ''' <summary>
    ''' Field order in the class does not set layout or z-order on screen, since WinForms takes both
    ''' from how controls are added to a Controls collection.
    ''' </summary>
    Friend WithEvents panelNine As System.Windows.Forms.Panel

    ''' <summary>
    ''' Starts as False, since a Boolean field defaults to False.
    ''' </summary>
    Private _isLoaded As Boolean

    ''' <summary>
    ''' Keys are Decimal, so codes that differ only in trailing zeros, such as 1.5 and 1.50, count
    ''' as the same key. The field holds Nothing until a dictionary is assigned, so lookups need
    ''' that assignment to happen first.
    ''' </summary>
    Private _priceByCode As Dictionary(Of Decimal, String)

End Class
