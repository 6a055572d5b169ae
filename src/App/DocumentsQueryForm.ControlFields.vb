' Holds, as WithEvents fields, the controls and data components of a form built on
' CapaUtil.FormBaseVisualConPie: two Infragistics tab controls with their tab pages, three grids
' each declared beside a BindingSource and a typed data set, buttons, labels, text editors and a
' panel. Because every field is WithEvents, methods of this class can handle their events with
' Handles clauses, and assigning a new instance to a field moves those handlers to it. Friend
' access lets other code in the same assembly reach these controls as well.
Partial Public Class DocumentsQueryForm
    Inherits CapaUtil.FormBaseVisualConPie

    Friend WithEvents MainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' An UltraTabSharedControlsPage holds controls that its tab control shows on every tab, while
    ''' each UltraTabPageControl holds the content of a single tab.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents SecondaryTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Each grid is declared next to its own BindingSource and typed data set from
    ''' CapaDatos_Gestion.
    ''' </summary>
    Friend WithEvents OrdersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersDataSet As CapaDatos_Gestion.DsPedidosGestion
    Friend WithEvents DeliveryNotesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DeliveryNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeliveryNotesDataSet As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents InvoicesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents NoFocusButton1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoFocusButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoFocusButton3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ClickButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton5 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton6 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton7 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton8 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButton9 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ClickButton10 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ClickButton11 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ClickButton12 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormat4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Private, unlike the Friend control fields, so only this class can reach it; being
    ''' WithEvents, its events can still be handled here with Handles clauses.
    ''' </summary>
    Private WithEvents FocusHelper As CapaUtil.zClsFoco
End Class
