<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ConfigCardReaderForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PosSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.PFN_IdentificadorLabel = New System.Windows.Forms.Label()
        Me.PFN_Identificador = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigLectorTarjetas()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TerminalAssociationLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.CardReaderTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardReaderTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CardReaderTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CardReaderTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(789, 276)
        Me.PanelPpal.Controls.SetChildIndex(Me.CardReaderTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(753, 189)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.PosSearchButton)
        Me.GroupBox7.Controls.Add(Me.PFN_IdentificadorLabel)
        Me.GroupBox7.Controls.Add(Me.PFN_Identificador)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox7.Location = New System.Drawing.Point(14, 86)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(726, 77)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Lector de Tarjetas POS for NET"
        '
        'PosSearchButton
        '
        Me.PosSearchButton.CausesValidation = False
        Me.PosSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosSearchButton.Location = New System.Drawing.Point(393, 32)
        Me.PosSearchButton.Name = "BuscarPosForNet"
        Me.PosSearchButton.Size = New System.Drawing.Size(137, 22)
        Me.PosSearchButton.TabIndex = 91
        Me.PosSearchButton.TabStop = False
        Me.PosSearchButton.Text = "Buscar dispositivos"
        Me.PosSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PosSearchButton.UseVisualStyleBackColor = True
        '
        'PFN_IdentificadorLabel
        '
        Me.PFN_IdentificadorLabel.AutoSize = True
        Me.PFN_IdentificadorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFN_IdentificadorLabel.ForeColor = System.Drawing.Color.Black
        Me.PFN_IdentificadorLabel.Location = New System.Drawing.Point(131, 35)
        Me.PFN_IdentificadorLabel.Name = "PFN_IdentificadorLabel"
        Me.PFN_IdentificadorLabel.Size = New System.Drawing.Size(78, 15)
        Me.PFN_IdentificadorLabel.TabIndex = 2
        Me.PFN_IdentificadorLabel.Text = "Identificador"
        '
        'PFN_Identificador
        '
        Me.PFN_Identificador.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "PFN_Identificador", True))
        Me.PFN_Identificador.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PFN_Identificador.Location = New System.Drawing.Point(214, 32)
        Me.PFN_Identificador.Name = "PFN_Identificador"
        Me.PFN_Identificador.Size = New System.Drawing.Size(173, 21)
        Me.PFN_Identificador.TabIndex = 3
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_LectorTarjetas"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigLectorTarjetas"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TerminalAssociationLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.LblTerminal)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(727, 55)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TerminalAssociationLabel
        '
        Me.TerminalAssociationLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalAssociationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalAssociationLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalAssociationLabel.cfg02_TablaLectura = Nothing
        Me.TerminalAssociationLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalAssociationLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalAssociationLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalAssociationLabel.Location = New System.Drawing.Point(286, 21)
        Me.TerminalAssociationLabel.Name = "LAsociadoTerminal"
        Me.TerminalAssociationLabel.Size = New System.Drawing.Size(395, 20)
        Me.TerminalAssociationLabel.TabIndex = 82
        Me.TerminalAssociationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalAssociationLabel.UseMnemonic = False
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(245, 21)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 80
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Location = New System.Drawing.Point(45, 24)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Número Terminal"
        '
        'Terminal
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 8.0!
        Me.Terminal.Appearance = Appearance1
        Me.Terminal.AutoSize = False
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(174, 21)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(65, 20)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'CardReaderTabs
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.CardReaderTabs.ActiveTabAppearance = Appearance4
        Me.CardReaderTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.CardReaderTabs.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.CardReaderTabs.ClientAreaAppearance = Appearance3
        Me.CardReaderTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.CardReaderTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.CardReaderTabs.Location = New System.Drawing.Point(12, 46)
        Me.CardReaderTabs.Name = "TellaNoPestanya1"
        Me.CardReaderTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.CardReaderTabs.Size = New System.Drawing.Size(757, 215)
        Me.CardReaderTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.CardReaderTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.CardReaderTabs.TabStop = False
        Me.CardReaderTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(753, 189)
        '
        'FormConfigLectorTarjetas
        '
        Me.ClientSize = New System.Drawing.Size(789, 276)
        Me.Name = "FormConfigLectorTarjetas"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardReaderTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CardReaderTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CardReaderTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalAssociationLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PosSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PFN_Identificador As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigLectorTarjetas
    Friend WithEvents PFN_IdentificadorLabel As System.Windows.Forms.Label

End Class
