<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeyStyleSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'REQUERIDO POR EL DISEÑADOR
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New CapaDatos.DsRapportBD()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentToolStripPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.CodDescBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundPanel = New System.Windows.Forms.Panel()
        Me.KeyFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KeyButton1 = New CapaUtil.zLaTecla()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.KeyButton2 = New CapaUtil.zLaTecla()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KeyPanel3 = New System.Windows.Forms.Panel()
        Me.KeyButton3 = New CapaUtil.zLaTecla()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KeyPanel4 = New System.Windows.Forms.Panel()
        Me.KeyButton4 = New CapaUtil.zLaTecla()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KeyPanel5 = New System.Windows.Forms.Panel()
        Me.KeyButton5 = New CapaUtil.zLaTecla()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.KeyPanel6 = New System.Windows.Forms.Panel()
        Me.KeyButton6 = New CapaUtil.zLaTecla()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.KeyPanel7 = New System.Windows.Forms.Panel()
        Me.KeyButton7 = New CapaUtil.zLaTecla()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.KeyPanel8 = New System.Windows.Forms.Panel()
        Me.KeyButton8 = New CapaUtil.zLaTecla()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KeyPanel9 = New System.Windows.Forms.Panel()
        Me.KeyButton9 = New CapaUtil.zLaTecla()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.KeyPanel10 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KeyButton10 = New CapaUtil.zLaTecla()
        Me.KeyPanel11 = New System.Windows.Forms.Panel()
        Me.KeyButton11 = New CapaUtil.zLaTecla()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.KeyPanel12 = New System.Windows.Forms.Panel()
        Me.KeyButton12 = New CapaUtil.zLaTecla()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackgroundPanel.SuspendLayout()
        Me.KeyFlowPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.KeyPanel3.SuspendLayout()
        Me.KeyPanel4.SuspendLayout()
        Me.KeyPanel5.SuspendLayout()
        Me.KeyPanel6.SuspendLayout()
        Me.KeyPanel7.SuspendLayout()
        Me.KeyPanel8.SuspendLayout()
        Me.KeyPanel9.SuspendLayout()
        Me.KeyPanel10.SuspendLayout()
        Me.KeyPanel11.SuspendLayout()
        Me.KeyPanel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 361)
        Me.PanelPie.Size = New System.Drawing.Size(389, 57)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(389, 418)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BackgroundPanel, 0)
        '
        'ReportBindingSource
        '
        Me.ReportBindingSource.DataMember = "RapportBD"
        Me.ReportBindingSource.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "DsRapportBD"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btn_cancelar
        '
        Me.CancelButton.Appearance = Appearance114
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(132, 9)
        Me.CancelButton.Name = "btn_cancelar"
        Me.CancelButton.PressedAppearance = Appearance114
        Me.CancelButton.Size = New System.Drawing.Size(125, 37)
        Me.CancelButton.TabIndex = 11
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentToolStripPanel
        '
        Me.ContentToolStripPanel.Size = New System.Drawing.Size(150, 150)
        '
        'CodDescBindingSource
        '
        Me.CodDescBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'PanelFondo
        '
        Me.BackgroundPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BackgroundPanel.BackColor = System.Drawing.Color.White
        Me.BackgroundPanel.Controls.Add(Me.KeyFlowPanel)
        Me.BackgroundPanel.Controls.Add(Me.TitleLabel)
        Me.BackgroundPanel.Location = New System.Drawing.Point(12, 6)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(366, 352)
        Me.BackgroundPanel.TabIndex = 3
        '
        'FlowLayoutPanel1
        '
        Me.KeyFlowPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KeyFlowPanel.Controls.Add(Me.Panel1)
        Me.KeyFlowPanel.Controls.Add(Me.Panel2)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel3)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel4)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel5)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel6)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel7)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel8)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel9)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel10)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel11)
        Me.KeyFlowPanel.Controls.Add(Me.KeyPanel12)
        Me.KeyFlowPanel.Location = New System.Drawing.Point(12, 38)
        Me.KeyFlowPanel.Name = "FlowLayoutPanel1"
        Me.KeyFlowPanel.Size = New System.Drawing.Size(344, 307)
        Me.KeyFlowPanel.TabIndex = 427
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.KeyButton1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(80, 96)
        Me.Panel1.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 18)
        Me.Label1.TabIndex = 418
        Me.Label1.Text = "Tecla 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LaTeclaMuestra1
        '
        Me.KeyButton1.AnguloGradiente = 90.0!
        Me.KeyButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton1.BordeExterno = 0
        Me.KeyButton1.BordeInterno = 0
        Me.KeyButton1.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton1.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.KeyButton1.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton1.ColorBorde = System.Drawing.Color.White
        Me.KeyButton1.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton1.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton1.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton1.ColorTexto = System.Drawing.Color.White
        Me.KeyButton1.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton1.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton1.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton1.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton1.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton1.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton1.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton1.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton1.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton1.Name = "LaTeclaMuestra1"
        Me.KeyButton1.Radio = 20
        Me.KeyButton1.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton1.TabIndex = 0
        Me.KeyButton1.TabStop = False
        Me.KeyButton1.TamanyoSombra = 0
        Me.KeyButton1.Text = "Aparcar"
        Me.KeyButton1.Text2 = "Ticket"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Panel2.Controls.Add(Me.KeyButton2)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(89, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(80, 96)
        Me.Panel2.TabIndex = 69
        '
        'LaTeclaMuestra2
        '
        Me.KeyButton2.AnguloGradiente = 90.0!
        Me.KeyButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton2.BordeExterno = 0
        Me.KeyButton2.BordeInterno = 0
        Me.KeyButton2.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton2.ColorBaseRestyling = System.Drawing.Color.White
        Me.KeyButton2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton2.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.KeyButton2.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton2.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton2.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.KeyButton2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton2.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton2.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton2.Name = "LaTeclaMuestra2"
        Me.KeyButton2.Radio = 20
        Me.KeyButton2.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton2.TabIndex = 0
        Me.KeyButton2.TabStop = False
        Me.KeyButton2.TamanyoSombra = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 18)
        Me.Label2.TabIndex = 418
        Me.Label2.Text = "Tecla 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.KeyPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel3.Controls.Add(Me.KeyButton3)
        Me.KeyPanel3.Controls.Add(Me.Label3)
        Me.KeyPanel3.Location = New System.Drawing.Point(175, 3)
        Me.KeyPanel3.Name = "Panel3"
        Me.KeyPanel3.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel3.TabIndex = 70
        '
        'LaTeclaMuestra3
        '
        Me.KeyButton3.AnguloGradiente = 90.0!
        Me.KeyButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton3.BordeExterno = 0
        Me.KeyButton3.BordeInterno = 0
        Me.KeyButton3.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton3.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.KeyButton3.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton3.ColorBorde = System.Drawing.Color.Black
        Me.KeyButton3.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton3.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton3.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton3.ColorTexto = System.Drawing.Color.Black
        Me.KeyButton3.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton3.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton3.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton3.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton3.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton3.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton3.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton3.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton3.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton3.Name = "LaTeclaMuestra3"
        Me.KeyButton3.Radio = 20
        Me.KeyButton3.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton3.TabIndex = 0
        Me.KeyButton3.TabStop = False
        Me.KeyButton3.TamanyoSombra = 0
        Me.KeyButton3.Text = "%"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 18)
        Me.Label3.TabIndex = 418
        Me.Label3.Text = "Tecla 3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.KeyPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel4.Controls.Add(Me.KeyButton4)
        Me.KeyPanel4.Controls.Add(Me.Label4)
        Me.KeyPanel4.Location = New System.Drawing.Point(261, 3)
        Me.KeyPanel4.Name = "Panel4"
        Me.KeyPanel4.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel4.TabIndex = 71
        '
        'LaTeclaMuestra4
        '
        Me.KeyButton4.AnguloGradiente = 90.0!
        Me.KeyButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton4.BordeExterno = 0
        Me.KeyButton4.BordeInterno = 0
        Me.KeyButton4.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton4.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KeyButton4.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton4.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.KeyButton4.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton4.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton4.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton4.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.KeyButton4.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton4.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton4.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton4.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton4.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton4.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton4.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton4.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton4.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton4.Name = "LaTeclaMuestra4"
        Me.KeyButton4.Radio = 20
        Me.KeyButton4.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton4.TabIndex = 0
        Me.KeyButton4.TabStop = False
        Me.KeyButton4.TamanyoSombra = 0
        Me.KeyButton4.Text = "%"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 18)
        Me.Label4.TabIndex = 418
        Me.Label4.Text = "Tecla 4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.KeyPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel5.Controls.Add(Me.KeyButton5)
        Me.KeyPanel5.Controls.Add(Me.Label5)
        Me.KeyPanel5.Location = New System.Drawing.Point(3, 105)
        Me.KeyPanel5.Name = "Panel5"
        Me.KeyPanel5.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel5.TabIndex = 72
        '
        'LaTeclaMuestra5
        '
        Me.KeyButton5.AnguloGradiente = 90.0!
        Me.KeyButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton5.BordeExterno = 1
        Me.KeyButton5.BordeInterno = 0
        Me.KeyButton5.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton5.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.KeyButton5.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton5.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.KeyButton5.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton5.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton5.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton5.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.KeyButton5.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton5.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton5.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton5.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton5.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton5.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton5.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton5.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton5.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton5.Name = "LaTeclaMuestra5"
        Me.KeyButton5.Radio = 20
        Me.KeyButton5.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton5.TabIndex = 0
        Me.KeyButton5.TabStop = False
        Me.KeyButton5.TamanyoSombra = 0
        Me.KeyButton5.Text = "Aparcar"
        Me.KeyButton5.Text2 = "Ticket"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 18)
        Me.Label5.TabIndex = 418
        Me.Label5.Text = "Tecla 5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.KeyPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel6.Controls.Add(Me.KeyButton6)
        Me.KeyPanel6.Controls.Add(Me.Label6)
        Me.KeyPanel6.Location = New System.Drawing.Point(89, 105)
        Me.KeyPanel6.Name = "Panel6"
        Me.KeyPanel6.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel6.TabIndex = 73
        '
        'LaTeclaMuestra6
        '
        Me.KeyButton6.AnguloGradiente = 90.0!
        Me.KeyButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton6.BordeExterno = 0
        Me.KeyButton6.BordeInterno = 0
        Me.KeyButton6.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton6.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.KeyButton6.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton6.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.KeyButton6.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton6.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton6.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton6.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.KeyButton6.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton6.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton6.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton6.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton6.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton6.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton6.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton6.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton6.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton6.Name = "LaTeclaMuestra6"
        Me.KeyButton6.Radio = 20
        Me.KeyButton6.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton6.TabIndex = 0
        Me.KeyButton6.TabStop = False
        Me.KeyButton6.TamanyoSombra = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 18)
        Me.Label6.TabIndex = 418
        Me.Label6.Text = "Tecla 6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.KeyPanel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel7.Controls.Add(Me.KeyButton7)
        Me.KeyPanel7.Controls.Add(Me.Label7)
        Me.KeyPanel7.Location = New System.Drawing.Point(175, 105)
        Me.KeyPanel7.Name = "Panel7"
        Me.KeyPanel7.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel7.TabIndex = 74
        '
        'LaTeclaMuestra7
        '
        Me.KeyButton7.AnguloGradiente = 90.0!
        Me.KeyButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton7.BordeExterno = 1
        Me.KeyButton7.BordeInterno = 0
        Me.KeyButton7.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton7.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KeyButton7.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton7.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.KeyButton7.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton7.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton7.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton7.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.KeyButton7.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton7.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton7.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton7.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton7.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton7.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton7.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton7.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton7.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton7.Name = "LaTeclaMuestra7"
        Me.KeyButton7.Radio = 20
        Me.KeyButton7.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton7.TabIndex = 0
        Me.KeyButton7.TabStop = False
        Me.KeyButton7.TamanyoSombra = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 18)
        Me.Label7.TabIndex = 418
        Me.Label7.Text = "Tecla 7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.KeyPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel8.Controls.Add(Me.KeyButton8)
        Me.KeyPanel8.Controls.Add(Me.Label8)
        Me.KeyPanel8.Location = New System.Drawing.Point(261, 105)
        Me.KeyPanel8.Name = "Panel8"
        Me.KeyPanel8.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel8.TabIndex = 75
        '
        'LaTeclaMuestra8
        '
        Me.KeyButton8.AnguloGradiente = 90.0!
        Me.KeyButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton8.BordeExterno = 2
        Me.KeyButton8.BordeInterno = 0
        Me.KeyButton8.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton8.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.KeyButton8.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton8.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KeyButton8.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton8.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton8.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton8.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KeyButton8.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton8.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton8.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton8.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton8.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton8.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton8.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton8.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton8.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton8.Name = "LaTeclaMuestra8"
        Me.KeyButton8.Radio = 20
        Me.KeyButton8.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton8.TabIndex = 0
        Me.KeyButton8.TabStop = False
        Me.KeyButton8.TamanyoSombra = 0
        Me.KeyButton8.Text = "%"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 418
        Me.Label8.Text = "Tecla 8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.KeyPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel9.Controls.Add(Me.KeyButton9)
        Me.KeyPanel9.Controls.Add(Me.Label9)
        Me.KeyPanel9.Location = New System.Drawing.Point(3, 207)
        Me.KeyPanel9.Name = "Panel9"
        Me.KeyPanel9.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel9.TabIndex = 76
        '
        'LaTeclaMuestra9
        '
        Me.KeyButton9.AnguloGradiente = 90.0!
        Me.KeyButton9.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton9.BordeExterno = 0
        Me.KeyButton9.BordeInterno = 0
        Me.KeyButton9.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton9.ColorBaseRestyling = System.Drawing.Color.Honeydew
        Me.KeyButton9.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton9.ColorBorde = System.Drawing.Color.Green
        Me.KeyButton9.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton9.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton9.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton9.ColorTexto = System.Drawing.Color.Green
        Me.KeyButton9.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton9.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton9.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton9.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton9.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton9.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton9.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton9.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton9.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton9.Name = "LaTeclaMuestra9"
        Me.KeyButton9.Radio = 20
        Me.KeyButton9.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton9.TabIndex = 0
        Me.KeyButton9.TabStop = False
        Me.KeyButton9.TamanyoSombra = 0
        Me.KeyButton9.Text = "Aparcar"
        Me.KeyButton9.Text2 = "Ticket"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 18)
        Me.Label9.TabIndex = 418
        Me.Label9.Text = "Tecla 9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTitulo
        '
        Me.TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(12, 6)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(344, 24)
        Me.TitleLabel.TabIndex = 105
        Me.TitleLabel.Text = "PULSE LA TECLA QUE QUIERA SELECCIONAR"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.KeyPanel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel10.Controls.Add(Me.KeyButton10)
        Me.KeyPanel10.Controls.Add(Me.Label10)
        Me.KeyPanel10.Location = New System.Drawing.Point(89, 207)
        Me.KeyPanel10.Name = "Panel10"
        Me.KeyPanel10.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel10.TabIndex = 77
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 18)
        Me.Label10.TabIndex = 418
        Me.Label10.Text = "Tecla 10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LaTeclaMuestra10
        '
        Me.KeyButton10.AnguloGradiente = 90.0!
        Me.KeyButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton10.BordeExterno = 2
        Me.KeyButton10.BordeInterno = 0
        Me.KeyButton10.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton10.ColorBaseRestyling = System.Drawing.Color.Honeydew
        Me.KeyButton10.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton10.ColorBorde = System.Drawing.Color.Green
        Me.KeyButton10.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton10.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton10.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton10.ColorTexto = System.Drawing.Color.Green
        Me.KeyButton10.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton10.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton10.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton10.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton10.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton10.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton10.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton10.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton10.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton10.Name = "LaTeclaMuestra10"
        Me.KeyButton10.Radio = 20
        Me.KeyButton10.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton10.TabIndex = 0
        Me.KeyButton10.TabStop = False
        Me.KeyButton10.TamanyoSombra = 0
        Me.KeyButton10.Text = "Aparcar"
        Me.KeyButton10.Text2 = "Ticket"
        '
        'Panel11
        '
        Me.KeyPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel11.Controls.Add(Me.KeyButton11)
        Me.KeyPanel11.Controls.Add(Me.Label11)
        Me.KeyPanel11.Location = New System.Drawing.Point(175, 207)
        Me.KeyPanel11.Name = "Panel11"
        Me.KeyPanel11.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel11.TabIndex = 78
        '
        'LaTeclaMuestra11
        '
        Me.KeyButton11.AnguloGradiente = 90.0!
        Me.KeyButton11.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton11.BordeExterno = 0
        Me.KeyButton11.BordeInterno = 0
        Me.KeyButton11.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton11.ColorBaseRestyling = System.Drawing.Color.LightYellow
        Me.KeyButton11.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton11.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KeyButton11.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton11.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton11.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton11.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KeyButton11.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton11.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton11.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton11.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton11.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton11.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton11.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton11.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton11.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton11.Name = "LaTeclaMuestra11"
        Me.KeyButton11.Radio = 20
        Me.KeyButton11.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton11.TabIndex = 0
        Me.KeyButton11.TabStop = False
        Me.KeyButton11.TamanyoSombra = 0
        Me.KeyButton11.Text = "Aparcar"
        Me.KeyButton11.Text2 = "Ticket"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 18)
        Me.Label11.TabIndex = 418
        Me.Label11.Text = "Tecla 11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.KeyPanel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyPanel12.Controls.Add(Me.KeyButton12)
        Me.KeyPanel12.Controls.Add(Me.Label12)
        Me.KeyPanel12.Location = New System.Drawing.Point(261, 207)
        Me.KeyPanel12.Name = "Panel12"
        Me.KeyPanel12.Size = New System.Drawing.Size(80, 96)
        Me.KeyPanel12.TabIndex = 79
        '
        'ZLaTecla1
        '
        Me.KeyButton12.AnguloGradiente = 90.0!
        Me.KeyButton12.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KeyButton12.BordeExterno = 2
        Me.KeyButton12.BordeInterno = 0
        Me.KeyButton12.CodTeclaProgramada = CType(0, Decimal)
        Me.KeyButton12.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KeyButton12.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KeyButton12.ColorBorde = System.Drawing.Color.LightYellow
        Me.KeyButton12.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.KeyButton12.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.KeyButton12.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.KeyButton12.ColorTexto = System.Drawing.Color.LightYellow
        Me.KeyButton12.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyButton12.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyButton12.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.KeyButton12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton12.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton12.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyButton12.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton12.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyButton12.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyButton12.Location = New System.Drawing.Point(8, 24)
        Me.KeyButton12.Name = "ZLaTecla1"
        Me.KeyButton12.Radio = 20
        Me.KeyButton12.Size = New System.Drawing.Size(63, 63)
        Me.KeyButton12.TabIndex = 0
        Me.KeyButton12.TabStop = False
        Me.KeyButton12.TamanyoSombra = 0
        Me.KeyButton12.Text = "Aparcar"
        Me.KeyButton12.Text2 = "Ticket"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 18)
        Me.Label12.TabIndex = 418
        Me.Label12.Text = "Tecla 12"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormSelecTeclaMuestra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 418)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormSelecTeclaMuestra"
        Me.ShowInTaskbar = False
        Me.Text = "Selección Estilo de Tecla"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackgroundPanel.ResumeLayout(False)
        Me.KeyFlowPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.KeyPanel3.ResumeLayout(False)
        Me.KeyPanel4.ResumeLayout(False)
        Me.KeyPanel5.ResumeLayout(False)
        Me.KeyPanel6.ResumeLayout(False)
        Me.KeyPanel7.ResumeLayout(False)
        Me.KeyPanel8.ResumeLayout(False)
        Me.KeyPanel9.ResumeLayout(False)
        Me.KeyPanel10.ResumeLayout(False)
        Me.KeyPanel11.ResumeLayout(False)
        Me.KeyPanel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TecReportDataSet As CapaDatos_Comunicaciones.DsRapportTEC
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentToolStripPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents ReportDataSet As CapaDatos.DsRapportBD
    Friend WithEvents ReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodDescBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BackgroundPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents KeyFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KeyButton1 As CapaUtil.zLaTecla
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel5 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel6 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel7 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel8 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel9 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents KeyButton2 As CapaUtil.zLaTecla
    Friend WithEvents KeyButton3 As CapaUtil.zLaTecla
    Friend WithEvents KeyButton4 As CapaUtil.zLaTecla
    Friend WithEvents KeyButton5 As CapaUtil.zLaTecla
    Friend WithEvents KeyButton6 As CapaUtil.zLaTecla
    Friend WithEvents KeyButton7 As CapaUtil.zLaTecla
    Friend WithEvents KeyButton8 As CapaUtil.zLaTecla
    Friend WithEvents KeyButton9 As CapaUtil.zLaTecla
    Friend WithEvents KeyPanel10 As System.Windows.Forms.Panel
    Friend WithEvents KeyButton10 As CapaUtil.zLaTecla
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel11 As System.Windows.Forms.Panel
    Friend WithEvents KeyButton11 As CapaUtil.zLaTecla
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents KeyPanel12 As System.Windows.Forms.Panel
    Friend WithEvents KeyButton12 As CapaUtil.zLaTecla
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
