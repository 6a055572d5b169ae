<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigWordpressForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.LineaServidor = New CapaUtil.TellaNoEditorNumerico()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigWordpress = New CapaDatos.DsConfigWordpress()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Password = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Login = New CapaUtil.TellaNoEditorTexto()
        Me.URL = New CapaUtil.TellaNoEditorTexto()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.LineaServidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigWordpress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(725, 419)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.LineaServidor)
        Me.UltraTabPageControl1.Controls.Add(Me.Terminal)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(679, 304)
        '
        'LineaServidor
        '
        Me.LineaServidor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "LineaServidor", True))
        Me.LineaServidor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineaServidor.Location = New System.Drawing.Point(1500, 3)
        Me.LineaServidor.Name = "LineaServidor"
        Me.LineaServidor.Size = New System.Drawing.Size(80, 21)
        Me.LineaServidor.TabIndex = 2
        Me.LineaServidor.Value = Nothing
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "ConfigWordpress"
        Me.SettingsBindingSource.DataSource = Me.DsConfigWordpress
        '
        'DsConfigWordpress
        '
        Me.DsConfigWordpress.DataSetName = "DsConfigWordpress"
        Me.DsConfigWordpress.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "Terminal", True))
        Me.Terminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Terminal.Location = New System.Drawing.Point(1500, 7)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(80, 21)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Password)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Login)
        Me.GroupBox2.Controls.Add(Me.URL)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(628, 226)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Password
        '
        Me.Password.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "Password", True))
        Me.Password.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.Location = New System.Drawing.Point(120, 143)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(456, 22)
        Me.Password.TabIndex = 427
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 426
        Me.Label1.Text = "Password"
        '
        'Login
        '
        Me.Login.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "Login", True))
        Me.Login.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login.Location = New System.Drawing.Point(120, 105)
        Me.Login.Name = "Login"
        Me.Login.Size = New System.Drawing.Size(456, 22)
        Me.Login.TabIndex = 425
        '
        'URL
        '
        Me.URL.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "URL", True))
        Me.URL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.URL.Location = New System.Drawing.Point(120, 68)
        Me.URL.Name = "URL"
        Me.URL.Size = New System.Drawing.Size(456, 22)
        Me.URL.TabIndex = 424
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(44, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 15)
        Me.Label10.TabIndex = 423
        Me.Label10.Text = "Login"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 15)
        Me.Label7.TabIndex = 422
        Me.Label7.Text = "URL"
        '
        'MainTabs
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance3
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance5
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(22, 61)
        Me.MainTabs.Name = "Marco"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(683, 330)
        Me.MainTabs.TabIndex = 32
        UltraTab8.TabPage = Me.UltraTabPageControl1
        UltraTab8.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab8})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(679, 304)
        '
        'ConfigWordpressForm
        '
        Me.ClientSize = New System.Drawing.Size(725, 419)
        Me.Name = "FormConfigWordpress"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.LineaServidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigWordpress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Password As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Login As CapaUtil.TellaNoEditorTexto
    Friend WithEvents URL As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfigWordpress As CapaDatos.DsConfigWordpress
    Friend WithEvents LineaServidor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
End Class
