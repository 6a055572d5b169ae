' Declares the controls, data components and working state of a form derived from
' CapaUtil.FormBaseVisual, as a designer-generated partial class. Controls are Friend WithEvents
' fields, so Handles clauses can attach to their events and keep those handlers when the field is
' reassigned. Three binding sources and a typed dataset hold data for bound controls, and private
' fields keep a Decimal and three grid rows.
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos_Gestion

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentBrowserForm
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' No field here has an initializer, so each starts as Nothing, or zero for the Decimal, until
    ''' set.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    Friend WithEvents mainPanel As System.Windows.Forms.Panel
    Friend WithEvents firstActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents secondActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents thirdActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents fourthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents firstLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents fifthLabel As System.Windows.Forms.Label
    Friend WithEvents secondLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents detailLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Each BindingSource tracks its own current position, so controls bound to the same source
    ''' move together.
    ''' </summary>
    Friend WithEvents documentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents deliveryNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents deliveryNotesDataSet As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents invoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents secondaryLabel As System.Windows.Forms.Label
    Friend WithEvents amountLabel As System.Windows.Forms.Label
    Friend WithEvents dateLabel As System.Windows.Forms.Label
    Friend WithEvents noFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents thirdLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The shared page holds controls shown on every tab; each page control holds one tab's
    ''' controls.
    ''' </summary>
    Friend WithEvents sharedTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents firstTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents secondTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents thirdTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents secondaryPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Decimal keeps base-ten values exact, which Double would not.
    ''' </summary>
    Private _balance As Decimal
    Private _tableAdapter As CapaUtil.zTableAdapter
    Private _firstGridRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private _secondGridRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private _thirdGridRow As Infragistics.Win.UltraWinGrid.UltraGridRow
End Class
