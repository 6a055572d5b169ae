<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SepaReceiptPrintForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StartSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateModeOptions As CapaUtil.TellaNoEditorOption
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CreateDueButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ManualSelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintSetupDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents FolderSelectDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ReceiptPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintedModeOptions As CapaUtil.TellaNoEditorOption
    Friend WithEvents DsRemesasSEPA As CapaDatos_Gestion.DsRemesasSEPA
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Remesas_Lineas_SEPA", -1)
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Serie")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Recibo")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado_Recibo")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN_Anterior")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente_Anterior")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Cta")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Banco")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BIC")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Banco")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ref_Mandato")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Mandato")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Mandato")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pais")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto_Recibo")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Cliente")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apunte_Agrupado")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apunte_Manual")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Remesas_SubLineas_SEPA_Remesas_Lineas_SEPA")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Remesas_SubLineas_SEPA_Remesas_Lineas_SEPA", 0)
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Serie")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Recibo")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado_Recibo")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN_Anterior")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente_Anterior")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Cta")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Banco")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BIC")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Banco")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ref_Mandato")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Mandato")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Mandato")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pais")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto_Recibo")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Cliente")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apunte_Manual")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PrintedModeOptions = New CapaUtil.TellaNoEditorOption()
        Me.DateModeOptions = New CapaUtil.TellaNoEditorOption()
        Me.EndSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EndSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StartSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.ReadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CreateDueButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ManualSelectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintSetupDialog = New System.Windows.Forms.PrintDialog()
        Me.FolderSelectDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.ReceiptPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.DsRemesasSEPA = New CapaDatos_Gestion.DsRemesasSEPA()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PrintedModeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateModeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRemesasSEPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ReadButton)
        Me.PanelPie.Controls.Add(Me.GroupButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.CreateDueButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.ManualSelectButton)
        Me.PanelPie.Controls.Add(Me.CancelLineButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 539)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LinesGrid)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 608)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LinesGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PrintedModeOptions)
        Me.Panel2.Controls.Add(Me.DateModeOptions)
        Me.Panel2.Controls.Add(Me.EndSeriesLabel)
        Me.Panel2.Controls.Add(Me.EndSeriesButton)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.StartSeriesLabel)
        Me.Panel2.Controls.Add(Me.StartSeriesButton)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.EndDateEditor)
        Me.Panel2.Controls.Add(Me.StartDateLabel)
        Me.Panel2.Controls.Add(Me.StartDateEditor)
        Me.Panel2.Location = New System.Drawing.Point(6, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(973, 109)
        Me.Panel2.TabIndex = 67
        '
        'PrintedModeOptions
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 10.0!
        Me.PrintedModeOptions.Appearance = Appearance1
        Me.PrintedModeOptions.BackColor = System.Drawing.Color.Transparent
        Me.PrintedModeOptions.BloquearEdicion = False
        Me.PrintedModeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PrintedModeOptions.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Imprimir Solo Recibos NO Impresos"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Imprimir Todos los Recibos"
        Me.PrintedModeOptions.Items.Add(ValueListItem1)
        Me.PrintedModeOptions.Items.Add(ValueListItem2)
        Me.PrintedModeOptions.ItemSpacingHorizontal = 5
        Me.PrintedModeOptions.ItemSpacingVertical = 2
        Me.PrintedModeOptions.Location = New System.Drawing.Point(604, 6)
        Me.PrintedModeOptions.Name = "Impreso"
        Me.PrintedModeOptions.Size = New System.Drawing.Size(338, 42)
        Me.PrintedModeOptions.TabIndex = 427
        Me.PrintedModeOptions.TextIndentation = 10
        '
        'DateModeOptions
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Me.DateModeOptions.Appearance = Appearance3
        Me.DateModeOptions.BackColor = System.Drawing.Color.Transparent
        Me.DateModeOptions.BloquearEdicion = False
        Me.DateModeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DateModeOptions.ItemAppearance = Appearance4
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Impresión de Recibos por Fecha Vencimiento"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Impresión de Recibos por Fecha Factura"
        Me.DateModeOptions.Items.Add(ValueListItem3)
        Me.DateModeOptions.Items.Add(ValueListItem4)
        Me.DateModeOptions.ItemSpacingHorizontal = 5
        Me.DateModeOptions.ItemSpacingVertical = 2
        Me.DateModeOptions.Location = New System.Drawing.Point(604, 64)
        Me.DateModeOptions.Name = "Opcion"
        Me.DateModeOptions.Size = New System.Drawing.Size(338, 36)
        Me.DateModeOptions.TabIndex = 426
        Me.DateModeOptions.TextIndentation = 10
        '
        'EndSeriesLabel
        '
        Me.EndSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndSeriesLabel.Location = New System.Drawing.Point(418, 24)
        Me.EndSeriesLabel.Name = "SerieFin"
        Me.EndSeriesLabel.Size = New System.Drawing.Size(91, 22)
        Me.EndSeriesLabel.TabIndex = 425
        Me.EndSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndSeriesLabel.Value = Nothing
        Me.EndSeriesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'EndSeriesButton
        '
        Me.EndSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.EndSeriesButton.CausesValidation = False
        Me.EndSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndSeriesButton.Location = New System.Drawing.Point(521, 24)
        Me.EndSeriesButton.Name = "BuscarSerieFin"
        Me.EndSeriesButton.Size = New System.Drawing.Size(38, 21)
        Me.EndSeriesButton.TabIndex = 424
        Me.EndSeriesButton.TabStop = False
        Me.EndSeriesButton.Text = "..."
        Me.EndSeriesButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(308, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 15)
        Me.Label4.TabIndex = 423
        Me.Label4.Text = "Serie Final"
        '
        'StartSeriesLabel
        '
        Me.StartSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSeriesLabel.Location = New System.Drawing.Point(143, 24)
        Me.StartSeriesLabel.Name = "SerieIni"
        Me.StartSeriesLabel.Size = New System.Drawing.Size(91, 22)
        Me.StartSeriesLabel.TabIndex = 422
        Me.StartSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartSeriesLabel.Value = Nothing
        Me.StartSeriesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartSeriesButton
        '
        Me.StartSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.StartSeriesButton.CausesValidation = False
        Me.StartSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSeriesButton.Location = New System.Drawing.Point(246, 24)
        Me.StartSeriesButton.Name = "BuscarSerieIni"
        Me.StartSeriesButton.Size = New System.Drawing.Size(38, 21)
        Me.StartSeriesButton.TabIndex = 421
        Me.StartSeriesButton.TabStop = False
        Me.StartSeriesButton.Text = "..."
        Me.StartSeriesButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 15)
        Me.Label3.TabIndex = 420
        Me.Label3.Text = "Serie Inicial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(308, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance5
        Me.EndDateEditor.DataFilter = FiltroGridFecha1
        Me.EndDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EndDateEditor.Location = New System.Drawing.Point(418, 67)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 21)
        Me.EndDateEditor.TabIndex = 2
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(33, 70)
        Me.StartDateLabel.Name = "Label7"
        Me.StartDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.StartDateLabel.TabIndex = 56
        Me.StartDateLabel.Text = "Fecha Inicial"
        '
        'StartDateEditor
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance6
        Me.StartDateEditor.DataFilter = FiltroGridFecha2
        Me.StartDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StartDateEditor.Location = New System.Drawing.Point(143, 67)
        Me.StartDateEditor.Name = "FechaInicial"
        Me.StartDateEditor.Size = New System.Drawing.Size(102, 21)
        Me.StartDateEditor.TabIndex = 1
        '
        'ReadButton
        '
        Me.ReadButton.Appearance = Appearance7
        Me.ReadButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadButton.ConHover = True
        Me.ReadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReadButton.Image = Nothing
        Me.ReadButton.Location = New System.Drawing.Point(24, 11)
        Me.ReadButton.Name = "Leer"
        Me.ReadButton.PressedAppearance = Appearance7
        Me.ReadButton.Size = New System.Drawing.Size(112, 45)
        Me.ReadButton.TabIndex = 7
        Me.ReadButton.Text = "Buscar Vto."
        Me.ReadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'GroupButton
        '
        Me.GroupButton.Appearance = Appearance8
        Me.GroupButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupButton.ConHover = True
        Me.GroupButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupButton.Image = Nothing
        Me.GroupButton.Location = New System.Drawing.Point(573, 11)
        Me.GroupButton.Name = "Agrupar"
        Me.GroupButton.PressedAppearance = Appearance8
        Me.GroupButton.Size = New System.Drawing.Size(112, 45)
        Me.GroupButton.TabIndex = 6
        Me.GroupButton.Text = "Agrupar Recibos"
        Me.GroupButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'CreateDueButton
        '
        Me.CreateDueButton.Appearance = Appearance9
        Me.CreateDueButton.BackColor = System.Drawing.Color.Transparent
        Me.CreateDueButton.ConHover = True
        Me.CreateDueButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CreateDueButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateDueButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CreateDueButton.Image = Nothing
        Me.CreateDueButton.Location = New System.Drawing.Point(708, 11)
        Me.CreateDueButton.Name = "CrearVto"
        Me.CreateDueButton.PressedAppearance = Appearance9
        Me.CreateDueButton.Size = New System.Drawing.Size(112, 45)
        Me.CreateDueButton.TabIndex = 5
        Me.CreateDueButton.Text = "Crear Vto. Manual"
        Me.CreateDueButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CreateDueButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ManualSelectButton
        '
        Me.ManualSelectButton.Appearance = Appearance10
        Me.ManualSelectButton.BackColor = System.Drawing.Color.Transparent
        Me.ManualSelectButton.ConHover = True
        Me.ManualSelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ManualSelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualSelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ManualSelectButton.Image = Nothing
        Me.ManualSelectButton.Location = New System.Drawing.Point(300, 11)
        Me.ManualSelectButton.Name = "SeleccionManual"
        Me.ManualSelectButton.PressedAppearance = Appearance10
        Me.ManualSelectButton.Size = New System.Drawing.Size(112, 45)
        Me.ManualSelectButton.TabIndex = 4
        Me.ManualSelectButton.Text = "Selección Manual Vto."
        Me.ManualSelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ManualSelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'CancelLineButton
        '
        Me.CancelLineButton.Appearance = Appearance11
        Me.CancelLineButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelLineButton.ConHover = True
        Me.CancelLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelLineButton.Image = Nothing
        Me.CancelLineButton.Location = New System.Drawing.Point(162, 11)
        Me.CancelLineButton.Name = "AnularLinea"
        Me.CancelLineButton.PressedAppearance = Appearance11
        Me.CancelLineButton.Size = New System.Drawing.Size(112, 45)
        Me.CancelLineButton.TabIndex = 3
        Me.CancelLineButton.Text = "Eliminar Línea"
        Me.CancelLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance12
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(436, 11)
        Me.PrintButton.Name = "Imprimir"
        Me.PrintButton.PressedAppearance = Appearance12
        Me.PrintButton.Size = New System.Drawing.Size(112, 45)
        Me.PrintButton.TabIndex = 2
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(844, 11)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(112, 45)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PrintSetupDialog
        '
        Me.PrintSetupDialog.UseEXDialog = True
        '
        'DsRemesasSEPA
        '
        Me.DsRemesasSEPA.DataSetName = "DsRemesasSEPA"
        Me.DsRemesasSEPA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "Remesas_Lineas_SEPA"
        Me.LinesBindingSource.DataSource = Me.DsRemesasSEPA
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance14
        UltraGridColumn204.Header.VisiblePosition = 0
        UltraGridColumn204.Width = 49
        UltraGridColumn205.Header.VisiblePosition = 1
        UltraGridColumn205.Width = 14
        UltraGridColumn206.Header.VisiblePosition = 2
        UltraGridColumn206.Width = 25
        UltraGridColumn207.Header.VisiblePosition = 3
        UltraGridColumn207.Width = 27
        UltraGridColumn208.Header.VisiblePosition = 4
        UltraGridColumn208.Width = 31
        UltraGridColumn209.Header.VisiblePosition = 5
        UltraGridColumn209.Width = 31
        UltraGridColumn210.Header.VisiblePosition = 6
        UltraGridColumn210.Width = 29
        UltraGridColumn211.Header.VisiblePosition = 7
        UltraGridColumn211.Width = 31
        UltraGridColumn212.Header.VisiblePosition = 8
        UltraGridColumn212.Width = 33
        UltraGridColumn213.Header.VisiblePosition = 9
        UltraGridColumn213.Width = 31
        UltraGridColumn214.Header.VisiblePosition = 10
        UltraGridColumn214.Width = 31
        UltraGridColumn215.Header.VisiblePosition = 11
        UltraGridColumn215.Width = 31
        UltraGridColumn216.Header.VisiblePosition = 12
        UltraGridColumn216.Width = 33
        UltraGridColumn217.Header.VisiblePosition = 13
        UltraGridColumn217.Width = 34
        UltraGridColumn218.Header.VisiblePosition = 14
        UltraGridColumn218.Width = 38
        UltraGridColumn219.Header.VisiblePosition = 15
        UltraGridColumn219.Width = 40
        UltraGridColumn220.Header.VisiblePosition = 16
        UltraGridColumn220.Width = 40
        UltraGridColumn221.Header.VisiblePosition = 17
        UltraGridColumn221.Width = 33
        UltraGridColumn222.Header.VisiblePosition = 18
        UltraGridColumn222.Width = 43
        UltraGridColumn223.Header.VisiblePosition = 19
        UltraGridColumn223.Width = 44
        UltraGridColumn224.Header.VisiblePosition = 20
        UltraGridColumn224.Width = 33
        UltraGridColumn225.Header.VisiblePosition = 21
        UltraGridColumn225.Width = 47
        UltraGridColumn226.Header.VisiblePosition = 22
        UltraGridColumn226.Width = 48
        UltraGridColumn227.Header.VisiblePosition = 23
        UltraGridColumn227.Width = 33
        UltraGridColumn228.Header.VisiblePosition = 24
        UltraGridColumn228.Width = 33
        UltraGridColumn229.Header.VisiblePosition = 25
        UltraGridColumn229.Width = 33
        UltraGridColumn230.Header.VisiblePosition = 26
        UltraGridColumn230.Width = 34
        UltraGridColumn231.Header.VisiblePosition = 27
        UltraGridColumn231.Width = 35
        UltraGridColumn232.Header.VisiblePosition = 28
        UltraGridColumn232.Width = 31
        UltraGridColumn233.Header.VisiblePosition = 29
        UltraGridColumn233.Width = 31
        UltraGridColumn234.Header.VisiblePosition = 30
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234})
        UltraGridColumn235.Header.VisiblePosition = 0
        UltraGridColumn235.Width = 30
        UltraGridColumn236.Header.VisiblePosition = 1
        UltraGridColumn236.Width = 14
        UltraGridColumn237.Header.VisiblePosition = 2
        UltraGridColumn237.Width = 25
        UltraGridColumn238.Header.VisiblePosition = 3
        UltraGridColumn238.Width = 27
        UltraGridColumn239.Header.VisiblePosition = 4
        UltraGridColumn239.Width = 31
        UltraGridColumn240.Header.VisiblePosition = 5
        UltraGridColumn240.Width = 31
        UltraGridColumn241.Header.VisiblePosition = 6
        UltraGridColumn241.Width = 29
        UltraGridColumn242.Header.VisiblePosition = 7
        UltraGridColumn242.Width = 31
        UltraGridColumn243.Header.VisiblePosition = 8
        UltraGridColumn243.Width = 33
        UltraGridColumn244.Header.VisiblePosition = 9
        UltraGridColumn244.Width = 31
        UltraGridColumn245.Header.VisiblePosition = 10
        UltraGridColumn245.Width = 31
        UltraGridColumn246.Header.VisiblePosition = 11
        UltraGridColumn246.Width = 31
        UltraGridColumn247.Header.VisiblePosition = 12
        UltraGridColumn247.Width = 33
        UltraGridColumn248.Header.VisiblePosition = 13
        UltraGridColumn248.Width = 34
        UltraGridColumn249.Header.VisiblePosition = 14
        UltraGridColumn249.Width = 38
        UltraGridColumn250.Header.VisiblePosition = 15
        UltraGridColumn250.Width = 40
        UltraGridColumn251.Header.VisiblePosition = 16
        UltraGridColumn251.Width = 40
        UltraGridColumn252.Header.VisiblePosition = 17
        UltraGridColumn252.Width = 33
        UltraGridColumn253.Header.VisiblePosition = 18
        UltraGridColumn253.Width = 43
        UltraGridColumn254.Header.VisiblePosition = 19
        UltraGridColumn254.Width = 44
        UltraGridColumn255.Header.VisiblePosition = 20
        UltraGridColumn255.Width = 33
        UltraGridColumn256.Header.VisiblePosition = 21
        UltraGridColumn256.Width = 47
        UltraGridColumn257.Header.VisiblePosition = 22
        UltraGridColumn257.Width = 48
        UltraGridColumn258.Header.VisiblePosition = 23
        UltraGridColumn258.Width = 33
        UltraGridColumn259.Header.VisiblePosition = 24
        UltraGridColumn259.Width = 33
        UltraGridColumn260.Header.VisiblePosition = 25
        UltraGridColumn260.Width = 33
        UltraGridColumn261.Header.VisiblePosition = 26
        UltraGridColumn261.Width = 34
        UltraGridColumn262.Header.VisiblePosition = 27
        UltraGridColumn262.Width = 35
        UltraGridColumn263.Header.VisiblePosition = 28
        UltraGridColumn263.Width = 31
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance20
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance23
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LinesGrid.Location = New System.Drawing.Point(6, 123)
        Me.LinesGrid.Name = "GridRemesas_Lineas"
        Me.LinesGrid.Size = New System.Drawing.Size(973, 410)
        Me.LinesGrid.TabIndex = 71
        '
        'SepaReceiptPrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 608)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImpresionRecibosSEPA"
        Me.Text = "IMPRESIÓN DE RECIBOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PrintedModeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateModeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRemesasSEPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
