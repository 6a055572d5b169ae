<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecorderConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Num_Puerto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigGrabadoras
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PortSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PortNumberLabel As System.Windows.Forms.Label
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PortAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Num_Grabadora As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Disenyo As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Impresora As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PrinterSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PrinterAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ClearDesignButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DesignSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DesignLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_ImpresoraLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ClearDesignButton = New CapaUtil.TellaNoBotonClick()
        Me.DesignSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.PrinterSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PrinterAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.DesignLabel = New System.Windows.Forms.Label()
        Me.Disenyo = New CapaUtil.TellaNoLabelAsociado()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigGrabadoras()
        Me.Codigo_ImpresoraLabel = New System.Windows.Forms.Label()
        Me.Codigo_Impresora = New CapaUtil.TellaNoEditorNumerico()
        Me.Num_Grabadora = New CapaUtil.TellaNoEditorCombo()
        Me.PortAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TerminalAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.PortSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.PortNumberLabel = New System.Windows.Forms.Label()
        Me.Num_Puerto = New CapaUtil.TellaNoEditorNumerico()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Grabadora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(751, 363)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(707, 268)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ClearDesignButton)
        Me.GroupBox1.Controls.Add(Me.DesignSearchButton)
        Me.GroupBox1.Controls.Add(Me.PrinterSearchButton)
        Me.GroupBox1.Controls.Add(Me.PrinterAssociatedLabel)
        Me.GroupBox1.Controls.Add(Me.DesignLabel)
        Me.GroupBox1.Controls.Add(Me.Disenyo)
        Me.GroupBox1.Controls.Add(Me.Codigo_ImpresoraLabel)
        Me.GroupBox1.Controls.Add(Me.Codigo_Impresora)
        Me.GroupBox1.Controls.Add(Me.Num_Grabadora)
        Me.GroupBox1.Controls.Add(Me.PortAssociatedLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TerminalAssociatedLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.PortSearchButton)
        Me.GroupBox1.Controls.Add(Me.PortNumberLabel)
        Me.GroupBox1.Controls.Add(Me.Num_Puerto)
        Me.GroupBox1.Controls.Add(Me.LblTerminal)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(670, 224)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ClearDesignButton
        '
        Me.ClearDesignButton.CausesValidation = False
        Me.ClearDesignButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearDesignButton.Image = My.Resources.Image52
        Me.ClearDesignButton.Location = New System.Drawing.Point(411, 169)
        Me.ClearDesignButton.Name = "BorrarDisenyo"
        Me.ClearDesignButton.Size = New System.Drawing.Size(36, 21)
        Me.ClearDesignButton.TabIndex = 417
        Me.ClearDesignButton.TabStop = False
        Me.ClearDesignButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClearDesignButton.UseVisualStyleBackColor = True
        '
        'DesignSearchButton
        '
        Me.DesignSearchButton.CausesValidation = False
        Me.DesignSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignSearchButton.Location = New System.Drawing.Point(371, 169)
        Me.DesignSearchButton.Name = "BuscarDisenyo"
        Me.DesignSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.DesignSearchButton.TabIndex = 416
        Me.DesignSearchButton.TabStop = False
        Me.DesignSearchButton.Text = "..."
        Me.DesignSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DesignSearchButton.UseVisualStyleBackColor = True
        '
        'PrinterSearchButton
        '
        Me.PrinterSearchButton.CausesValidation = False
        Me.PrinterSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PrinterSearchButton.Cfg02_TablaSQL = Nothing
        Me.PrinterSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PrinterSearchButton.Cfg04_WhereSQL = ""
        Me.PrinterSearchButton.Cfg05_OrderBySQL = ""
        Me.PrinterSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PrinterSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterSearchButton.Location = New System.Drawing.Point(253, 135)
        Me.PrinterSearchButton.Name = "BuscarImpresora"
        Me.PrinterSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.PrinterSearchButton.TabIndex = 95
        Me.PrinterSearchButton.TabStop = False
        Me.PrinterSearchButton.Text = "..."
        Me.PrinterSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PrinterSearchButton.UseVisualStyleBackColor = True
        '
        'PrinterAssociatedLabel
        '
        Me.PrinterAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrinterAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrinterAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.PrinterAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.PrinterAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.PrinterAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.PrinterAssociatedLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterAssociatedLabel.Location = New System.Drawing.Point(294, 135)
        Me.PrinterAssociatedLabel.Name = "LblImpresora"
        Me.PrinterAssociatedLabel.Size = New System.Drawing.Size(334, 21)
        Me.PrinterAssociatedLabel.TabIndex = 94
        Me.PrinterAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrinterAssociatedLabel.UseMnemonic = False
        '
        'DesignLabel
        '
        Me.DesignLabel.AutoSize = True
        Me.DesignLabel.Location = New System.Drawing.Point(34, 172)
        Me.DesignLabel.Name = "DisenyoLabel"
        Me.DesignLabel.Size = New System.Drawing.Size(46, 15)
        Me.DesignLabel.TabIndex = 92
        Me.DesignLabel.Text = "Diseño"
        '
        'Disenyo
        '
        Me.Disenyo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyo.Cfg01_ControlEnlace = Nothing
        Me.Disenyo.cfg02_TablaLectura = Nothing
        Me.Disenyo.cfg03_ColumnaLectura = Nothing
        Me.Disenyo.cfg04_ColumnaMostrar = Nothing
        Me.Disenyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Disenyo", True))
        Me.Disenyo.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Disenyo.Location = New System.Drawing.Point(195, 169)
        Me.Disenyo.Name = "Disenyo"
        Me.Disenyo.Size = New System.Drawing.Size(170, 21)
        Me.Disenyo.TabIndex = 93
        Me.Disenyo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Disenyo.UseMnemonic = False
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_GrabadorasTarjetas"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigGrabadoras"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Codigo_ImpresoraLabel
        '
        Me.Codigo_ImpresoraLabel.AutoSize = True
        Me.Codigo_ImpresoraLabel.Location = New System.Drawing.Point(34, 139)
        Me.Codigo_ImpresoraLabel.Name = "Codigo_ImpresoraLabel"
        Me.Codigo_ImpresoraLabel.Size = New System.Drawing.Size(108, 15)
        Me.Codigo_ImpresoraLabel.TabIndex = 91
        Me.Codigo_ImpresoraLabel.Text = "Código Impresora"
        '
        'Codigo_Impresora
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Me.Codigo_Impresora.Appearance = Appearance1
        Me.Codigo_Impresora.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_Impresora", True))
        Me.Codigo_Impresora.Location = New System.Drawing.Point(195, 135)
        Me.Codigo_Impresora.Name = "Codigo_Impresora"
        Me.Codigo_Impresora.Size = New System.Drawing.Size(52, 22)
        Me.Codigo_Impresora.TabIndex = 92
        Me.Codigo_Impresora.Value = Nothing
        '
        'Num_Grabadora
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.Num_Grabadora.Appearance = Appearance2
        Me.Num_Grabadora.AutoSize = False
        Me.Num_Grabadora.BackColor = System.Drawing.Color.White
        Me.Num_Grabadora.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Num_Grabadora", True))
        Me.Num_Grabadora.Location = New System.Drawing.Point(195, 102)
        Me.Num_Grabadora.Name = "Num_Grabadora"
        Me.Num_Grabadora.Size = New System.Drawing.Size(433, 20)
        Me.Num_Grabadora.TabIndex = 91
        '
        'PortAssociatedLabel
        '
        Me.PortAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PortAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.PortAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.PortAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.PortAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.PortAssociatedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAssociatedLabel.Location = New System.Drawing.Point(294, 71)
        Me.PortAssociatedLabel.Name = "LblPuertos"
        Me.PortAssociatedLabel.Size = New System.Drawing.Size(334, 20)
        Me.PortAssociatedLabel.TabIndex = 90
        Me.PortAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PortAssociatedLabel.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(34, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 24)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Tipo de Grabadora"
        '
        'TerminalAssociatedLabel
        '
        Me.TerminalAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.TerminalAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalAssociatedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalAssociatedLabel.Location = New System.Drawing.Point(294, 39)
        Me.TerminalAssociatedLabel.Name = "LAsociadoTerminal"
        Me.TerminalAssociatedLabel.Size = New System.Drawing.Size(334, 20)
        Me.TerminalAssociatedLabel.TabIndex = 87
        Me.TerminalAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalAssociatedLabel.UseMnemonic = False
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(253, 39)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 85
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'PortSearchButton
        '
        Me.PortSearchButton.CausesValidation = False
        Me.PortSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSearchButton.Location = New System.Drawing.Point(253, 70)
        Me.PortSearchButton.Name = "BuscarPuerto"
        Me.PortSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.PortSearchButton.TabIndex = 84
        Me.PortSearchButton.TabStop = False
        Me.PortSearchButton.Text = "..."
        Me.PortSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PortSearchButton.UseVisualStyleBackColor = True
        '
        'PortNumberLabel
        '
        Me.PortNumberLabel.AutoSize = True
        Me.PortNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.PortNumberLabel.Location = New System.Drawing.Point(34, 73)
        Me.PortNumberLabel.Name = "LblNum_Puerto"
        Me.PortNumberLabel.Size = New System.Drawing.Size(148, 15)
        Me.PortNumberLabel.TabIndex = 4
        Me.PortNumberLabel.Text = "Número de Puerto (COM)"
        '
        'Num_Puerto
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 8.0!
        Me.Num_Puerto.Appearance = Appearance3
        Me.Num_Puerto.AutoSize = False
        Me.Num_Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Num_Puerto", True))
        Me.Num_Puerto.Location = New System.Drawing.Point(195, 70)
        Me.Num_Puerto.Name = "Num_Puerto"
        Me.Num_Puerto.Size = New System.Drawing.Size(52, 20)
        Me.Num_Puerto.TabIndex = 5
        Me.Num_Puerto.Value = Nothing
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Location = New System.Drawing.Point(34, 42)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Número Terminal"
        '
        'Terminal
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 8.0!
        Me.Terminal.Appearance = Appearance4
        Me.Terminal.AutoSize = False
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(195, 39)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(52, 20)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'MainTabControl
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance5
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance7
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(21, 53)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(711, 294)
        Me.MainTabControl.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(707, 268)
        '
        'RecorderConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(751, 363)
        Me.Name = "FormConfigGrabadoras"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Impresora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Grabadora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
