<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfigLapsopayForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraTabControl1 As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigLapsopayBindingSource As BindingSource
    Friend WithEvents DsConfigLapsopay1 As CapaDatos.DsConfigLapsopay
    Friend WithEvents CodigoTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_Lapsopay As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label1 As Label
    Friend WithEvents LAsociadoTerminal As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Terminal_Escucha As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label2 As Label
    Friend WithEvents Puerto_Escucha As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As Label
    Friend WithEvents FormaPagoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbFormaPago As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FP_Lapsopay As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As Label
    Friend WithEvents FicheroCSV As CapaUtil.TellaNoEditorTexto
    Protected WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents LabelAviso As Label
    Friend WithEvents MtoFormPago As CapaUtil.TellaNoBotonMto
    Friend WithEvents ToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents BtnCertificado As ToolStripButton
    Friend WithEvents BtnFicheroCSV As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnFicheroCSV = New System.Windows.Forms.Button()
        Me.MtoFormPago = New CapaUtil.TellaNoBotonMto()
        Me.LabelAviso = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FicheroCSV = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigLapsopayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigLapsopay1 = New CapaDatos.DsConfigLapsopay()
        Me.Activar_Lapsopay = New CapaUtil.TellaNoEditorCheck()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Terminal_Escucha = New CapaUtil.TellaNoEditorNumerico()
        Me.FormaPagoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LAsociadoTerminal = New CapaUtil.TellaNoLabelAsociado()
        Me.ZlbFormaPago = New CapaUtil.TellaNoLabelAsociado()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FP_Lapsopay = New CapaUtil.TellaNoEditorNumerico()
        Me.Puerto_Escucha = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CodigoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabControl1 = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.BtnCertificado = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FicheroCSV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigLapsopayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigLapsopay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal_Escucha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FP_Lapsopay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puerto_Escucha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ToolStrip1)
        Me.PanelPpal.Controls.Add(Me.UltraTabControl1)
        Me.PanelPpal.Size = New System.Drawing.Size(738, 510)
        Me.PanelPpal.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ToolStrip1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoTellaNoEditorTexto)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(709, 405)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.BtnFicheroCSV)
        Me.GroupBox1.Controls.Add(Me.MtoFormPago)
        Me.GroupBox1.Controls.Add(Me.LabelAviso)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FicheroCSV)
        Me.GroupBox1.Controls.Add(Me.Activar_Lapsopay)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Terminal_Escucha)
        Me.GroupBox1.Controls.Add(Me.FormaPagoBuscar)
        Me.GroupBox1.Controls.Add(Me.LAsociadoTerminal)
        Me.GroupBox1.Controls.Add(Me.ZlbFormaPago)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FP_Lapsopay)
        Me.GroupBox1.Controls.Add(Me.Puerto_Escucha)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(691, 394)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'BtnFicheroCSV
        '
        Me.BtnFicheroCSV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFicheroCSV.Location = New System.Drawing.Point(467, 236)
        Me.BtnFicheroCSV.Name = "BtnFicheroCSV"
        Me.BtnFicheroCSV.Size = New System.Drawing.Size(38, 22)
        Me.BtnFicheroCSV.TabIndex = 445
        Me.BtnFicheroCSV.Text = ". . ."
        Me.BtnFicheroCSV.UseVisualStyleBackColor = True
        '
        'MtoFormPago
        '
        Me.MtoFormPago.CausesValidation = False
        Me.MtoFormPago.Cfg01_ControlEnlace = Nothing
        Me.MtoFormPago.Cfg02_FormMto = Nothing
        Me.MtoFormPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoFormPago.Location = New System.Drawing.Point(292, 191)
        Me.MtoFormPago.Name = "MtoFormPago"
        Me.MtoFormPago.Size = New System.Drawing.Size(35, 22)
        Me.MtoFormPago.TabIndex = 444
        Me.MtoFormPago.TabStop = False
        Me.MtoFormPago.Text = ">>"
        Me.MtoFormPago.UseVisualStyleBackColor = True
        '
        'LabelAviso
        '
        Me.LabelAviso.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAviso.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAviso.ForeColor = System.Drawing.Color.Navy
        Me.LabelAviso.Location = New System.Drawing.Point(60, 295)
        Me.LabelAviso.Name = "LabelAviso"
        Me.LabelAviso.Size = New System.Drawing.Size(579, 43)
        Me.LabelAviso.TabIndex = 443
        Me.LabelAviso.Text = "Para trabajar correctamente con Lapsopay es recomendable configurar los rangos de " &
    "mesas por salones y activar el parámetro del terminal ""No cerrar turno si mesas " &
    "con saldo""."
        Me.LabelAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(58, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 15)
        Me.Label4.TabIndex = 442
        Me.Label4.Text = "Fichero CSV"
        '
        'FicheroCSV
        '
        Me.FicheroCSV.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigLapsopayBindingSource, "FicheroCSV", True))
        Me.FicheroCSV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroCSV.Location = New System.Drawing.Point(190, 236)
        Me.FicheroCSV.Name = "FicheroCSV"
        Me.FicheroCSV.Size = New System.Drawing.Size(271, 22)
        Me.FicheroCSV.TabIndex = 441
        '
        'ConfigLapsopayBindingSource
        '
        Me.ConfigLapsopayBindingSource.DataMember = "Config_Lapsopay"
        Me.ConfigLapsopayBindingSource.DataSource = Me.DsConfigLapsopay1
        '
        'DsConfigLapsopay1
        '
        Me.DsConfigLapsopay1.DataSetName = "DsConfigLapsopay"
        Me.DsConfigLapsopay1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Activar_Lapsopay
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Activar_Lapsopay.Appearance = Appearance1
        Me.Activar_Lapsopay.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Lapsopay.BitAsociado = 0
        Me.Activar_Lapsopay.BloquearEdicion = False
        Me.Activar_Lapsopay.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigLapsopayBindingSource, "Activar_Lapsopay", True))
        Me.Activar_Lapsopay.Location = New System.Drawing.Point(60, 56)
        Me.Activar_Lapsopay.Name = "Activar_Lapsopay"
        Me.Activar_Lapsopay.Size = New System.Drawing.Size(277, 20)
        Me.Activar_Lapsopay.TabIndex = 14
        Me.Activar_Lapsopay.Text = "Activar enlace con Lapsopay"
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(270, 101)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 22)
        Me.BuscarTerminal.TabIndex = 92
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(58, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 438
        Me.Label3.Text = "Forma de Pago"
        '
        'Terminal_Escucha
        '
        Me.Terminal_Escucha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigLapsopayBindingSource, "Terminal_Escucha", True))
        Me.Terminal_Escucha.Location = New System.Drawing.Point(190, 101)
        Me.Terminal_Escucha.Name = "Terminal_Escucha"
        Me.Terminal_Escucha.Size = New System.Drawing.Size(70, 22)
        Me.Terminal_Escucha.TabIndex = 90
        Me.Terminal_Escucha.Value = Nothing
        '
        'FormaPagoBuscar
        '
        Me.FormaPagoBuscar.CausesValidation = False
        Me.FormaPagoBuscar.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoBuscar.Cfg02_TablaSQL = Nothing
        Me.FormaPagoBuscar.Cfg03_ColumnasSQL = "*"
        Me.FormaPagoBuscar.Cfg04_WhereSQL = ""
        Me.FormaPagoBuscar.Cfg05_OrderBySQL = ""
        Me.FormaPagoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.FormaPagoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoBuscar.Location = New System.Drawing.Point(251, 191)
        Me.FormaPagoBuscar.Name = "FormaPagoBuscar"
        Me.FormaPagoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.FormaPagoBuscar.TabIndex = 437
        Me.FormaPagoBuscar.TabStop = False
        Me.FormaPagoBuscar.Text = "..."
        Me.FormaPagoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FormaPagoBuscar.UseVisualStyleBackColor = True
        '
        'LAsociadoTerminal
        '
        Me.LAsociadoTerminal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LAsociadoTerminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LAsociadoTerminal.Cfg01_ControlEnlace = Nothing
        Me.LAsociadoTerminal.cfg02_TablaLectura = Nothing
        Me.LAsociadoTerminal.cfg03_ColumnaLectura = Nothing
        Me.LAsociadoTerminal.cfg04_ColumnaMostrar = Nothing
        Me.LAsociadoTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAsociadoTerminal.Location = New System.Drawing.Point(311, 101)
        Me.LAsociadoTerminal.Name = "LAsociadoTerminal"
        Me.LAsociadoTerminal.Size = New System.Drawing.Size(328, 22)
        Me.LAsociadoTerminal.TabIndex = 93
        Me.LAsociadoTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LAsociadoTerminal.UseMnemonic = False
        '
        'ZlbFormaPago
        '
        Me.ZlbFormaPago.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZlbFormaPago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZlbFormaPago.Cfg01_ControlEnlace = Nothing
        Me.ZlbFormaPago.cfg02_TablaLectura = Nothing
        Me.ZlbFormaPago.cfg03_ColumnaLectura = Nothing
        Me.ZlbFormaPago.cfg04_ColumnaMostrar = Nothing
        Me.ZlbFormaPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZlbFormaPago.Location = New System.Drawing.Point(333, 191)
        Me.ZlbFormaPago.Name = "ZlbFormaPago"
        Me.ZlbFormaPago.Size = New System.Drawing.Size(261, 22)
        Me.ZlbFormaPago.TabIndex = 436
        Me.ZlbFormaPago.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZlbFormaPago.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(57, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 15)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Terminal Asociado"
        '
        'FP_Lapsopay
        '
        Me.FP_Lapsopay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigLapsopayBindingSource, "FP_Lapsopay", True))
        Me.FP_Lapsopay.Location = New System.Drawing.Point(190, 191)
        Me.FP_Lapsopay.Name = "FP_Lapsopay"
        Me.FP_Lapsopay.Size = New System.Drawing.Size(55, 22)
        Me.FP_Lapsopay.TabIndex = 435
        Me.FP_Lapsopay.Value = Nothing
        '
        'Puerto_Escucha
        '
        Me.Puerto_Escucha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigLapsopayBindingSource, "Puerto_Escucha", True))
        Me.Puerto_Escucha.Location = New System.Drawing.Point(190, 146)
        Me.Puerto_Escucha.Name = "Puerto_Escucha"
        Me.Puerto_Escucha.Size = New System.Drawing.Size(60, 22)
        Me.Puerto_Escucha.TabIndex = 96
        Me.Puerto_Escucha.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(58, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "Puerto"
        '
        'CodigoTellaNoEditorTexto
        '
        Me.CodigoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigLapsopayBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorTexto.Location = New System.Drawing.Point(-47, 38)
        Me.CodigoTellaNoEditorTexto.Name = "CodigoTellaNoEditorTexto"
        Me.CodigoTellaNoEditorTexto.Size = New System.Drawing.Size(100, 22)
        Me.CodigoTellaNoEditorTexto.TabIndex = 24
        Me.CodigoTellaNoEditorTexto.Visible = False
        '
        'UltraTabControl1
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.UltraTabControl1.ActiveTabAppearance = Appearance2
        Me.UltraTabControl1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraTabControl1.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraTabControl1.ClientAreaAppearance = Appearance4
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Location = New System.Drawing.Point(13, 45)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(713, 431)
        Me.UltraTabControl1.TabIndex = 33
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.UltraTabControl1.TabStop = False
        Me.UltraTabControl1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(709, 405)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnCertificado})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 485)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolStrip1.Size = New System.Drawing.Size(738, 25)
        Me.ToolStrip1.TabIndex = 68
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'BtnCertificado
        '
        Me.BtnCertificado.Image = My.Resources.Resources.yqw
        Me.BtnCertificado.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCertificado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCertificado.Name = "BtnCertificado"
        Me.BtnCertificado.Size = New System.Drawing.Size(137, 22)
        Me.BtnCertificado.Text = "Configurar Conexión"
        '
        'FormConfigLapsopay
        '
        Me.ClientSize = New System.Drawing.Size(738, 510)
        Me.Name = "FormConfigLapsopay"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FicheroCSV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigLapsopayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigLapsopay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal_Escucha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FP_Lapsopay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puerto_Escucha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
