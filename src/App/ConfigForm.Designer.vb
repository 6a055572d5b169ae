<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Gateway = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfig4ipnet()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ConversionPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Por_Cada_x_Euros = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Dar_x_Unidades = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Del_Plan_x = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ConsumoMinimo = New CapaUtil.TellaNoEditorNumerico()
        Me.Pwd = New CapaUtil.TellaNoEditorTexto()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Adm = New CapaUtil.TellaNoEditorTexto()
        Me.ActivarWifisafe = New CapaUtil.TellaNoEditorCheck()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Gateway, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConversionPanel.SuspendLayout()
        CType(Me.Por_Cada_x_Euros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dar_x_Unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Del_Plan_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsumoMinimo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pwd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 500)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 405)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Gateway)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ConversionPanel)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ConsumoMinimo)
        Me.GroupBox2.Controls.Add(Me.Pwd)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Adm)
        Me.GroupBox2.Controls.Add(Me.ActivarWifisafe)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(710, 365)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Gateway
        '
        Me.Gateway.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Gateway", True))
        Me.Gateway.Location = New System.Drawing.Point(185, 177)
        Me.Gateway.Name = "Gateway"
        Me.Gateway.Size = New System.Drawing.Size(94, 22)
        Me.Gateway.TabIndex = 111
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Wifisafe"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigWifisafe"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 15)
        Me.Label6.TabIndex = 110
        Me.Label6.Text = "IP Hotspot"
        '
        'ConversionPanel
        '
        Me.ConversionPanel.Controls.Add(Me.Label2)
        Me.ConversionPanel.Controls.Add(Me.Por_Cada_x_Euros)
        Me.ConversionPanel.Controls.Add(Me.Label3)
        Me.ConversionPanel.Controls.Add(Me.Label8)
        Me.ConversionPanel.Controls.Add(Me.Dar_x_Unidades)
        Me.ConversionPanel.Controls.Add(Me.Label4)
        Me.ConversionPanel.Controls.Add(Me.Del_Plan_x)
        Me.ConversionPanel.Location = New System.Drawing.Point(45, 217)
        Me.ConversionPanel.Name = "FlowLayoutPanel1"
        Me.ConversionPanel.Size = New System.Drawing.Size(651, 52)
        Me.ConversionPanel.TabIndex = 109
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Por cada"
        '
        'Por_Cada_x_Euros
        '
        Me.Por_Cada_x_Euros.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Por_Cada_x_Euros", True))
        Me.Por_Cada_x_Euros.Location = New System.Drawing.Point(64, 0)
        Me.Por_Cada_x_Euros.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Por_Cada_x_Euros.Name = "Por_Cada_x_Euros"
        Me.Por_Cada_x_Euros.Size = New System.Drawing.Size(75, 22)
        Me.Por_Cada_x_Euros.TabIndex = 97
        Me.Por_Cada_x_Euros.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(145, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 15)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "euros de consumición"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(284, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 15)
        Me.Label8.TabIndex = 103
        Me.Label8.Text = "dar"
        '
        'Dar_x_Unidades
        '
        Me.Dar_x_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Dar_x_Unidades", True))
        Me.Dar_x_Unidades.Location = New System.Drawing.Point(316, 0)
        Me.Dar_x_Unidades.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Dar_x_Unidades.Name = "Dar_x_Unidades"
        Me.Dar_x_Unidades.Size = New System.Drawing.Size(43, 22)
        Me.Dar_x_Unidades.TabIndex = 98
        Me.Dar_x_Unidades.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(365, 3)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 15)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "unidades del plan"
        '
        'Del_Plan_x
        '
        Me.Del_Plan_x.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Del_Plan_x", True))
        Me.Del_Plan_x.Location = New System.Drawing.Point(477, 0)
        Me.Del_Plan_x.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Del_Plan_x.Name = "Del_Plan_x"
        Me.Del_Plan_x.Size = New System.Drawing.Size(43, 22)
        Me.Del_Plan_x.TabIndex = 104
        Me.Del_Plan_x.Value = Nothing
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 296)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 15)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "Euros de consumo mínimo"
        '
        'ConsumoMinimo
        '
        Me.ConsumoMinimo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ConsumoMinimo", True))
        Me.ConsumoMinimo.Location = New System.Drawing.Point(229, 293)
        Me.ConsumoMinimo.Name = "ConsumoMinimo"
        Me.ConsumoMinimo.Size = New System.Drawing.Size(73, 22)
        Me.ConsumoMinimo.TabIndex = 99
        Me.ConsumoMinimo.Value = Nothing
        '
        'Pwd
        '
        Me.Pwd.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Pwd", True))
        Me.Pwd.Location = New System.Drawing.Point(185, 144)
        Me.Pwd.Name = "Pwd"
        Me.Pwd.PasswordChar = "*"c
        Me.Pwd.Size = New System.Drawing.Size(94, 22)
        Me.Pwd.TabIndex = 108
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(42, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 15)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "Contraseña"
        '
        'Adm
        '
        Me.Adm.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Adm", True))
        Me.Adm.Location = New System.Drawing.Point(185, 109)
        Me.Adm.Name = "Adm"
        Me.Adm.Size = New System.Drawing.Size(94, 22)
        Me.Adm.TabIndex = 96
        '
        'ActivarWifisafe
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.ActivarWifisafe.Appearance = Appearance1
        Me.ActivarWifisafe.BackColor = System.Drawing.Color.Transparent
        Me.ActivarWifisafe.BitAsociado = 0
        Me.ActivarWifisafe.BloquearEdicion = False
        Me.ActivarWifisafe.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivarWifisafe", True))
        Me.ActivarWifisafe.Location = New System.Drawing.Point(45, 55)
        Me.ActivarWifisafe.Name = "ActivarWifisafe"
        Me.ActivarWifisafe.Size = New System.Drawing.Size(171, 24)
        Me.ActivarWifisafe.TabIndex = 95
        Me.ActivarWifisafe.Text = "Activar Wifisafe"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(15000, 33)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 94
        Me.Codigo.Value = Nothing
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 15)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Usuario"
        '
        'MainTabControl
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance2
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance4
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 54)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 431)
        Me.MainTabControl.TabIndex = 32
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
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 405)
        '
        'ConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(774, 500)
        Me.Name = "FormConfig4ipnet"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Gateway, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConversionPanel.ResumeLayout(False)
        Me.ConversionPanel.PerformLayout()
        CType(Me.Por_Cada_x_Euros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dar_x_Unidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Del_Plan_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsumoMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pwd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ActivarWifisafe As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfig4ipnet
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConsumoMinimo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dar_x_Unidades As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Cada_x_Euros As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Adm As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Pwd As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label7 As Label
    Friend WithEvents ConversionPanel As FlowLayoutPanel
    Friend WithEvents Label8 As Label
    Friend WithEvents Del_Plan_x As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Gateway As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label6 As Label
End Class
