' Declares the controls of a settings form as Friend WithEvents fields: colour editors with their
' caption labels, navigation and scroll buttons, tab pages, and sample panels holding buttons,
' totals and an order grid. Each field stays Nothing until an instance is assigned to it, so code
' that reads a field or relies on its events must run after that assignment. Because every field
' is WithEvents, any part of this partial class can bind to its events with Handles clauses, and
' assigning a new control to a field moves those handlers to the new instance.
Imports CapaUtil
Imports CapaDatos

Partial Public Class PrepaidCardSettingsForm
    Inherits zFormBase

    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' DepartmentVendingPreview and DepartmentVendingSample are separate fields of the same type,
    ''' so each is its own control, and a setting applied to one doesn't reach the other unless code
    ''' applies it to both.
    ''' </summary>
    Friend WithEvents DepartmentVendingPreview As CapaUtil.DepartamentoVendingVer34
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Color_Fondo_Boton_Siguiente_Dep As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Color_Borde_Boton_Siguiente_Dep As CapaUtil.TellaNoEditorColor
    Friend WithEvents Departamentos_Con_Borde As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PreviousDepartmentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NextDepartmentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents DepartmentUpButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DepartmentDownButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents DepartmentsPanel As System.Windows.Forms.Panel
    Friend WithEvents DepartmentVendingSample As CapaUtil.DepartamentoVendingVer34
    Friend WithEvents PanelEjemploPagoEfectivo As System.Windows.Forms.Panel
    Friend WithEvents PanelEjemploPagoTarjeta As System.Windows.Forms.Panel
    Friend WithEvents PanelEjemploPagoBarra As System.Windows.Forms.Panel
    Friend WithEvents PanelEjemploModoVenta1 As System.Windows.Forms.Panel
    Friend WithEvents SaleModeButton1 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents PanelEjemploModoVenta2 As System.Windows.Forms.Panel
    Friend WithEvents SaleModeButton2 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents SaleModeContainer As System.Windows.Forms.Panel
    ''' <summary>
    ''' PluVendingPreview and PluVendingSample are likewise two independent instances of one control
    ''' type.
    ''' </summary>
    Friend WithEvents PluVendingPreview As CapaUtil.PLUVendingVer34
    Friend WithEvents PluPreviewPanel As System.Windows.Forms.Panel
    Friend WithEvents PluVendingSample As CapaUtil.PLUVendingVer34
    Friend WithEvents PluSamplePanel As System.Windows.Forms.Panel
    Friend WithEvents PluTextImageButton As CapaUtil.BotonTextoImagen
    Friend WithEvents PanelEjemploTotalComanda As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Color_TotalComanda_Borde As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Color_TotalComanda_Texto As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Color_TotalComanda_Fondo As CapaUtil.TellaNoEditorColor
    Friend WithEvents OrderTotalLabel As CapaUtil.LabelTotalVending
    Friend WithEvents OrderAddButton As CapaUtil.BotonTextoImagen
    Friend WithEvents OrderRemoveButton As CapaUtil.BotonTextoImagen
    ''' <summary>
    ''' Handles clauses on OrderGrid events take effect only while this field refers to the grid on
    ''' the form; replacing the grid without assigning it here leaves those handlers on the old
    ''' instance.
    ''' </summary>
    Friend WithEvents OrderGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PanelEjemploTotalPack As System.Windows.Forms.Panel
    Friend WithEvents PackTotalLabel As CapaUtil.LabelTotalVending
    Friend WithEvents PackPanel As System.Windows.Forms.Panel
    Friend WithEvents PackButton As CapaUtil.BotonTextoImagen
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Color_LetraRowSelected_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Color_FondoRowSelected_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Color_FondoRowAlternate_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Color_FondoRow_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents Comanda_Con_Borde As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Color_Borde_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents Color_Letra_ComandaLabel As System.Windows.Forms.Label
    Friend WithEvents Color_Letra_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents Color_Fondo_ComandaLabel As System.Windows.Forms.Label
    Friend WithEvents Color_Fondo_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' One method can handle several of these buttons at once by listing each in its Handles
    ''' clause, for example CommandScrollUpButton.Click and CommandScrollDownButton.Click together.
    ''' </summary>
    Friend WithEvents CommandScrollUpButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CommandScrollDownButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CommandPageUpButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CommandPageDownButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ScrollButtonLabel As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Color_Boton_Scroll_Comanda_Borde As CapaUtil.TellaNoEditorColor
    Friend WithEvents Color_Boton_Scroll_Comanda_Pulsado As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Color_Boton_Scroll_Comanda As CapaUtil.TellaNoEditorColor
    Friend WithEvents CommandSubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CommandTabSetting As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' In the Infragistics tab control, controls placed on the shared-controls page show on every
    ''' tab, not only on the selected one.
    ''' </summary>
    Friend WithEvents SharedControlsTab As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl21 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ShortcutTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ShortcutPanel As System.Windows.Forms.Panel
    Friend WithEvents ShortcutButton As CapaUtil.BotonTextoImagen
    Friend WithEvents ShortcutUpButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShortcutDownButton As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' Caption labels are declared just before the editors they caption, but declaration order
    ''' doesn't set layout or tab order; those come from control properties and from the order
    ''' controls are added to their parent.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Color_Nombre_Establecimiento As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Nombre_EstablecimientoTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
End Class
