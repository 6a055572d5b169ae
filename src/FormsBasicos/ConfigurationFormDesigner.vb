Imports CapaUtil

Partial Class ConfigurationForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Friend WithEvents lets the other part of this partial class attach handlers with Handles
    ''' clauses. Assigning a different control to one of these fields moves those handlers onto the
    ''' new control.
    ''' </summary>
    Friend WithEvents SalesLinesCheck As TellaNoEditorCheck
    ''' <summary>
    ''' Declares the controls of a configuration form as fields, so the other part of the partial
    ''' class can read and set them and handle their events. Most fields are TellaNoEditorCheck
    ''' editors. Others include TellaNoEditorOption editors declared beside GroupBox fields,
    ''' TellaNoEditorColor editors grouped with zLaTecla controls, and text, numeric, label and
    ''' button controls from CapaUtil. No field is created here: each stays Nothing until other code
    ''' assigns it, and handlers attached with Handles are wired only at that assignment. Every
    ''' field is Friend, so other code in the same assembly can also reach these controls.
    ''' </summary>
    Friend WithEvents PaymentCheck As TellaNoEditorCheck
    Friend WithEvents InvoiceCheck As TellaNoEditorCheck
    Friend WithEvents ReceiptCheck As TellaNoEditorCheck
    Friend WithEvents TicketCheck As TellaNoEditorCheck
    Friend WithEvents NoSumarImporteEnCaja_ValesRecibidos As TellaNoEditorCheck
    Friend WithEvents Departamentos_Empleados As TellaNoEditorCheck
    Friend WithEvents InfDepartamentos_Empleados As TellaNoEditorCheck
    Friend WithEvents BudgetCheck As TellaNoEditorCheck
    Friend WithEvents OrderCheck As TellaNoEditorCheck
    Friend WithEvents StockCheck As TellaNoEditorCheck
    Friend WithEvents CustomerCheck As TellaNoEditorCheck
    Friend WithEvents DeliveryCheck As TellaNoEditorCheck
    Friend WithEvents ProductCheck As TellaNoEditorCheck
    Friend WithEvents ReturnCheck As TellaNoEditorCheck
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' This field names its type as CapaUtil.TellaNoEditorCheck while nearby fields write only
    ''' TellaNoEditorCheck. Both spellings resolve through the Imports CapaUtil at the top, so the
    ''' two forms can be mixed freely.
    ''' </summary>
    Friend WithEvents DiferenciaPrecios As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DiscountCheck As TellaNoEditorCheck
    Friend WithEvents CouponCheck As TellaNoEditorCheck
    Friend WithEvents VoucherCheck As TellaNoEditorCheck
    Friend WithEvents PrintCheck As TellaNoEditorCheck
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The search settings use one option editor per group box: Opcion_Buscador follows GroupBox28
    ''' and SearchOption follows SearchGroup. The demo, bonds and table options further down are
    ''' declared in the same way, each after its own GroupBox.
    ''' </summary>
    Friend WithEvents Opcion_Buscador As CapaUtil.TellaNoEditorOption
    Friend WithEvents SearchGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SearchOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Activar_Demo_Vending As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents NoVerderBonos_SinClienteAsignado As TellaNoEditorCheck
    Friend WithEvents DemoGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DemoOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents BondsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BondsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents BondsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PedirFechaEncargosPan As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UnificarClientesSDO As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EmailGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Activar_Demo_Jalsavelnda As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Diseno_Reservas_Hosteleria As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ButtonClickA As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonClickB As CapaUtil.TellaNoBotonClick
    Friend WithEvents EnPlus_HeredarColorDepar As TellaNoEditorCheck
    Friend WithEvents Traspasos As TellaNoEditorCheck
    Friend WithEvents Traspasos_Mesas As TellaNoEditorCheck
    Friend WithEvents TransferCheck As TellaNoEditorCheck
    Friend WithEvents TableTransferCheck As TellaNoEditorCheck
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_ACuenta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LineasDetalle_CajonAutom As TellaNoEditorCheck
    Friend WithEvents CashDrawerCheck As TellaNoEditorCheck
    Friend WithEvents AutoCheckA As TellaNoEditorCheck
    Friend WithEvents AutoCheckB As TellaNoEditorCheck
    Friend WithEvents AutoCheckC As TellaNoEditorCheck
    Friend WithEvents ColorGroupTdf As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ZLaTecla_TDF is declared with two color editors, ColorTdf and ColorTdfText, and two labels,
    ''' all after the ColorGroupTdf group box. The HOS set below declares the same kinds of controls
    ''' in the same order, so adding a control to one set leaves the two sets out of step.
    ''' </summary>
    Friend WithEvents ZLaTecla_TDF As CapaUtil.zLaTecla
    Friend WithEvents ColorTdf As CapaUtil.TellaNoEditorColor
    Friend WithEvents LabelColor_Tecla_Texto_TDF As Label
    Friend WithEvents ColorTdfText As CapaUtil.TellaNoEditorColor
    Friend WithEvents LabelColorTdf As Label
    Friend WithEvents ColorGroupHos As System.Windows.Forms.GroupBox
    Friend WithEvents ZLaTecla_HOS As CapaUtil.zLaTecla
    Friend WithEvents ColorHos As CapaUtil.TellaNoEditorColor
    Friend WithEvents LabelColor_Tecla_Texto_HOS As Label
    Friend WithEvents ColorHosText As CapaUtil.TellaNoEditorColor
    Friend WithEvents LabelColorHos As Label
    Friend WithEvents ButtonMtoA As TellaNoBotonMto
    Friend WithEvents ButtonMtoB As TellaNoBotonMto
    Friend WithEvents PreguntarEnviarEmail_AlCrearCliente_Pel As TellaNoEditorCheck
    Friend WithEvents DocumentosConComprobante As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EmailCheckA As TellaNoEditorCheck
    Friend WithEvents EmailCheckB As TellaNoEditorCheck
    Friend WithEvents EmailCheckC As TellaNoEditorCheck
    Friend WithEvents EmailCheckD As TellaNoEditorCheck
    Friend WithEvents TableGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' EnSeparacionDeMesas_Tpv follows TableGroup and EnDivisionDeMesas_Tpv follows
    ''' TableSeparationGroup. Each table option therefore has its own group box field.
    ''' </summary>
    Friend WithEvents EnSeparacionDeMesas_Tpv As CapaUtil.TellaNoEditorOption
    Friend WithEvents TableSeparationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EnDivisionDeMesas_Tpv As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label12 As Label
    Friend WithEvents ActivarReservas As CapaUtil.TellaNoEditorOption
    ''' <summary>
    ''' This is the only Infragistics control declared in this file; UltraTabPageControl is the
    ''' container type for a single page of an UltraTabControl. Changing its type needs the
    ''' Infragistics UltraWinTabControl assembly to stay referenced.
    ''' </summary>
    Friend WithEvents SyncTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents Sincronizacion_TokenAcceso As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label17 As Label
    ''' <summary>
    ''' The database ID is declared as a Label, so this screen can only display it. The token and
    ''' port next to it have editor controls.
    ''' </summary>
    Friend WithEvents Sincronizacion_IDBaseDatos As Label
    Friend WithEvents Label16 As Label
    ''' <summary>
    ''' The remote agent port is held in a numeric editor, while the access token above uses a text
    ''' editor.
    ''' </summary>
    Friend WithEvents Sincronizacion_PuertoAgenteRemoto As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Label15, Label16 and Label17 are plain WinForms labels with no matching editor names. Which
    ''' editor each one sits beside can only be learned from where the labels are placed, not from
    ''' their names.
    ''' </summary>
    Friend WithEvents Label15 As Label
End Class
