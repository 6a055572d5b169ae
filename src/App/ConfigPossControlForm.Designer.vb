<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigPossControlForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Activar_Enlace_PossControl As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigPossControl
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AssociatedTerminalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AdvancedOptionsCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents PanelAvanzadas As System.Windows.Forms.Panel
    Friend WithEvents Puerto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents PortHintLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelAvanzadas = New System.Windows.Forms.Panel()
        Me.Puerto = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigPossControl()
        Me.PortHintLabel = New System.Windows.Forms.Label()
        Me.AdvancedOptionsCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.AssociatedTerminalLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.Activar_Enlace_PossControl = New CapaUtil.TellaNoEditorCheck()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelAvanzadas.SuspendLayout()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(799, 335)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(748, 225)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.PanelAvanzadas)
        Me.GroupBox1.Controls.Add(Me.AdvancedOptionsCheck)
        Me.GroupBox1.Controls.Add(Me.AssociatedTerminalLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Activar_Enlace_PossControl)
        Me.GroupBox1.Controls.Add(Me.TerminalLabel)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(697, 165)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'PanelAvanzadas
        '
        Me.PanelAvanzadas.Controls.Add(Me.Puerto)
        Me.PanelAvanzadas.Controls.Add(Me.PortHintLabel)
        Me.PanelAvanzadas.Location = New System.Drawing.Point(240, 112)
        Me.PanelAvanzadas.Name = "PanelAvanzadas"
        Me.PanelAvanzadas.Size = New System.Drawing.Size(451, 28)
        Me.PanelAvanzadas.TabIndex = 86
        Me.PanelAvanzadas.Visible = False
        '
        'Puerto
        '
        Me.Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puerto", True))
        Me.Puerto.Location = New System.Drawing.Point(356, 1)
        Me.Puerto.Name = "Puerto"
        Me.Puerto.Size = New System.Drawing.Size(71, 22)
        Me.Puerto.TabIndex = 87
        Me.Puerto.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_PossControl"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigPossControl"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PortHintLabel
        '
        Me.PortHintLabel.AutoSize = True
        Me.PortHintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortHintLabel.Location = New System.Drawing.Point(3, 4)
        Me.PortHintLabel.Name = "LblPuerto"
        Me.PortHintLabel.Size = New System.Drawing.Size(344, 15)
        Me.PortHintLabel.TabIndex = 1
        Me.PortHintLabel.Text = "Usar este puerto TCP en lugar del puerto por defecto (6045)"
        '
        'AdvancedOptionsCheck
        '
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.AdvancedOptionsCheck.Appearance = Appearance1
        Me.AdvancedOptionsCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AdvancedOptionsCheck.Location = New System.Drawing.Point(27, 115)
        Me.AdvancedOptionsCheck.Name = "ChkOpcAvanzadas"
        Me.AdvancedOptionsCheck.Size = New System.Drawing.Size(169, 17)
        Me.AdvancedOptionsCheck.TabIndex = 85
        Me.AdvancedOptionsCheck.Text = "Opciones Avanzadas"
        '
        'AssociatedTerminalLabel
        '
        Me.AssociatedTerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedTerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedTerminalLabel.Cfg01_ControlEnlace = Nothing
        Me.AssociatedTerminalLabel.cfg02_TablaLectura = Nothing
        Me.AssociatedTerminalLabel.cfg03_ColumnaLectura = Nothing
        Me.AssociatedTerminalLabel.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedTerminalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedTerminalLabel.Location = New System.Drawing.Point(272, 34)
        Me.AssociatedTerminalLabel.Name = "LAsociadoTerminal"
        Me.AssociatedTerminalLabel.Size = New System.Drawing.Size(395, 22)
        Me.AssociatedTerminalLabel.TabIndex = 84
        Me.AssociatedTerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AssociatedTerminalLabel.UseMnemonic = False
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(231, 34)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 22)
        Me.BuscarTerminal.TabIndex = 83
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'Activar_Enlace_PossControl
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Activar_Enlace_PossControl.Appearance = Appearance2
        Me.Activar_Enlace_PossControl.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Enlace_PossControl.BitAsociado = 0
        Me.Activar_Enlace_PossControl.BloquearEdicion = False
        Me.Activar_Enlace_PossControl.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Activar_Enlace_PossControl.CheckedAppearance = Appearance3
        Me.Activar_Enlace_PossControl.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar_Enlace_PossControl", True))
        Me.Activar_Enlace_PossControl.Location = New System.Drawing.Point(27, 79)
        Me.Activar_Enlace_PossControl.Name = "Activar_Enlace_PossControl"
        Me.Activar_Enlace_PossControl.Size = New System.Drawing.Size(239, 16)
        Me.Activar_Enlace_PossControl.TabIndex = 3
        Me.Activar_Enlace_PossControl.Text = "Activar enlace con PossControl"
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(24, 38)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(121, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Número de Terminal"
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(154, 34)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(71, 22)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'MainTabs
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance4
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance6
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(24, 57)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(752, 251)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(748, 225)
        '
        'ConfigPossControlForm
        '
        Me.ClientSize = New System.Drawing.Size(799, 335)
        Me.Name = "FormConfigPossControl"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelAvanzadas.ResumeLayout(False)
        Me.PanelAvanzadas.PerformLayout()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
