' A partial form class, derived from CapaUtil.FormBaseVisual, that declares the fields of a ticket
' screen and holds no methods. The controls are panels, labels, action buttons and binding
' sources, plus three instances of the typed dataset CapaDatos.DsComandas. It also holds private
' flags, a page index, a running total and three Order2 ticket objects. The DesignerGenerated
' attribute tells the Visual Studio designer that the class holds designer-generated code.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ComandaForm2
    Inherits CapaUtil.FormBaseVisual

    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these controls are declared WithEvents, any Handles clause for them stays bound to
    ''' whatever instance the field holds, and assigning a new instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelLeft As System.Windows.Forms.Panel
    Friend WithEvents panelRight As System.Windows.Forms.Panel
    Friend WithEvents panelBottom As System.Windows.Forms.Panel
    Friend WithEvents bindingSourceMain As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' These three fields share the DsComandas type but are separate fields, so each can hold its
    ''' own dataset instance with independent tables and row states.
    ''' </summary>
    Friend WithEvents orderDataSet As CapaDatos.DsComandas
    Friend WithEvents ticketDataSet As CapaDatos.DsComandas
    Friend WithEvents catalogDataSet As CapaDatos.DsComandas
    ''' <summary>
    ''' This binding source and the next can each point at a different table or relation, so the
    ''' ticket list and the item list move their current positions independently.
    ''' </summary>
    Friend WithEvents bindingSourceTickets As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceItems As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each button uses the CapaUtil.TellaNoBotonSinFoco type rather than the standard Button.
    ''' </summary>
    Friend WithEvents buttonSave As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonCancel As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonAdd As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonRemove As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonPrint As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents buttonClose As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents panelSummary As System.Windows.Forms.Panel
    Friend WithEvents panelDetails As System.Windows.Forms.Panel
    Friend WithEvents panelButtons As System.Windows.Forms.Panel
    Friend WithEvents labelTotal As System.Windows.Forms.Label
    Friend WithEvents labelDate As System.Windows.Forms.Label
    Friend WithEvents labelTable As System.Windows.Forms.Label
    Friend WithEvents panelItems As System.Windows.Forms.Panel
    Friend WithEvents panelHeaderInfo As System.Windows.Forms.Panel
    Friend WithEvents labelWaiter As System.Windows.Forms.Label
    Friend WithEvents labelCustomer As System.Windows.Forms.Label
    Friend WithEvents labelNotes As System.Windows.Forms.Label
    Friend WithEvents panelLeftSide As System.Windows.Forms.Panel
    Friend WithEvents panelRightSide As System.Windows.Forms.Panel
    Friend WithEvents labelSubtotal As System.Windows.Forms.Label
    Friend WithEvents labelTax As System.Windows.Forms.Label
    Friend WithEvents labelDiscount As System.Windows.Forms.Label
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents labelItemCode As System.Windows.Forms.Label
    Friend WithEvents labelItemName As System.Windows.Forms.Label
    Friend WithEvents labelQuantity As System.Windows.Forms.Label
    Friend WithEvents labelUnitPrice As System.Windows.Forms.Label
    Friend WithEvents labelAmount As System.Windows.Forms.Label
    Friend WithEvents labelStatus As System.Windows.Forms.Label
    Friend WithEvents labelTime As System.Windows.Forms.Label
    Friend WithEvents panelStatus As System.Windows.Forms.Panel
    Friend WithEvents labelCode As System.Windows.Forms.Label
    Friend WithEvents labelDescription As System.Windows.Forms.Label
    Friend WithEvents labelPrice As System.Windows.Forms.Label
    Friend WithEvents labelCount As System.Windows.Forms.Label
    Friend WithEvents labelTotalAmount As System.Windows.Forms.Label
    Friend WithEvents labelPaid As System.Windows.Forms.Label
    Friend WithEvents labelChange As System.Windows.Forms.Label
    Friend WithEvents panelDetail As System.Windows.Forms.Panel
    Friend WithEvents labelWarning As System.Windows.Forms.Label
    Friend WithEvents labelInfo As System.Windows.Forms.Label
    Friend WithEvents labelStamp As System.Windows.Forms.Label
    Friend WithEvents labelSeller As System.Windows.Forms.Label
    Friend WithEvents labelReference As System.Windows.Forms.Label
    Friend WithEvents labelObservations As System.Windows.Forms.Label
    Friend WithEvents labelFooterNote As System.Windows.Forms.Label

    ''' <summary>
    ''' Decimal keeps currency arithmetic free of binary floating-point rounding, and the field
    ''' starts at zero.
    ''' </summary>
    Private _totalAmount As Decimal

#Region "Propiedades"

    ''' <summary>
    ''' These Boolean flags all start as False until code sets them.
    ''' </summary>
    Private _isLoaded As Boolean
    Private _dataTable As DataTable
    Private _isEditing As Boolean
    Private _isDirty As Boolean
    Private _isReadOnly As Boolean

#End Region

#Region "Variables"

    ''' <summary>
    ''' This index starts at 0, so the first position is the default.
    ''' </summary>
    Private _currentIndex As Integer
    Private _groupCount As Integer
    ''' <summary>
    ''' The parked tickets shown in the three slots of a page.
    ''' </summary>
    Private _ticketReader1 As New Order2(True, True, True, True, True, True, True, True, True)
    ''' <summary>
    ''' This object and the next are built with the same nine True arguments as the first, so all
    ''' three slots start configured alike. Field initializers run when the form is constructed.
    ''' </summary>
    Private _ticketReader2 As New Order2(True, True, True, True, True, True, True, True, True)
    Private _ticketReader3 As New Order2(True, True, True, True, True, True, True, True, True)

    ''' <summary>
    ''' This flag starts as False.
    ''' </summary>
    Private _isClosing As Boolean

#End Region

End Class
