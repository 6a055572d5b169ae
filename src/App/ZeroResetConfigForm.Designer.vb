<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZeroResetConfigForm
    Private components As System.ComponentModel.IContainer

<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Tab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PassWord_ConsumicionesLabel = New System.Windows.Forms.Label()
        Me.PassWord_Consumiciones = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfig_PuestaACeroDis = New CapaDatos.DsConfig_PuestaACeroDis()
        Me.Dias_Antes_Consumiciones = New CapaUtil.TellaNoEditorNumerico()
        Me.Opcion_Puesta_A_Cero_Consumiciones = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PassWord_Perchas = New CapaUtil.TellaNoEditorTexto()
        Me.Dias_Antes_Perchas = New CapaUtil.TellaNoEditorNumerico()
        Me.Opcion_Puesta_A_Cero_Perchas = New CapaUtil.TellaNoEditorOption()
        Me.PerchasPasswordLabel = New System.Windows.Forms.Label()
        Me.PerchasDaysLabel = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PassWord_Consumiciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfig_PuestaACeroDis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dias_Antes_Consumiciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opcion_Puesta_A_Cero_Consumiciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PassWord_Perchas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dias_Antes_Perchas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opcion_Puesta_A_Cero_Perchas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(865, 391)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(823, 281)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.PassWord_ConsumicionesLabel)
        Me.GroupBox2.Controls.Add(Me.PassWord_Consumiciones)
        Me.GroupBox2.Controls.Add(Me.Dias_Antes_Consumiciones)
        Me.GroupBox2.Controls.Add(Me.Opcion_Puesta_A_Cero_Consumiciones)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(21, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(380, 223)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Configuración Puesta a Cero Consumiciones"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(243, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Días Antes"
        '
        'PassWord_ConsumicionesLabel
        '
        Me.PassWord_ConsumicionesLabel.AutoSize = True
        Me.PassWord_ConsumicionesLabel.Location = New System.Drawing.Point(28, 155)
        Me.PassWord_ConsumicionesLabel.Name = "PassWord_ConsumicionesLabel"
        Me.PassWord_ConsumicionesLabel.Size = New System.Drawing.Size(192, 15)
        Me.PassWord_ConsumicionesLabel.TabIndex = 3
        Me.PassWord_ConsumicionesLabel.Text = "PassWord para la Puesta a Cero"
        '
        'PassWord_Consumiciones
        '
        Me.PassWord_Consumiciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PassWord_Consumiciones", True))
        Me.PassWord_Consumiciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassWord_Consumiciones.Location = New System.Drawing.Point(233, 152)
        Me.PassWord_Consumiciones.Name = "PassWord_Consumiciones"
        Me.PassWord_Consumiciones.Size = New System.Drawing.Size(78, 22)
        Me.PassWord_Consumiciones.TabIndex = 4
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_PuestaAceroDis"
        Me.ConfigBindingSource.DataSource = Me.DsConfig_PuestaACeroDis
        '
        'DsConfig_PuestaACeroDis
        '
        Me.DsConfig_PuestaACeroDis.DataSetName = "DsConfig_PuestaACeroDis"
        Me.DsConfig_PuestaACeroDis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Dias_Antes_Consumiciones
        '
        Me.Dias_Antes_Consumiciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Dias_Antes_Consumiciones", True))
        Me.Dias_Antes_Consumiciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dias_Antes_Consumiciones.Location = New System.Drawing.Point(194, 58)
        Me.Dias_Antes_Consumiciones.Name = "Dias_Antes_Consumiciones"
        Me.Dias_Antes_Consumiciones.Size = New System.Drawing.Size(43, 22)
        Me.Dias_Antes_Consumiciones.TabIndex = 2
        Me.Dias_Antes_Consumiciones.Value = Nothing
        '
        'Opcion_Puesta_A_Cero_Consumiciones
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opcion_Puesta_A_Cero_Consumiciones.Appearance = Appearance1
        Me.Opcion_Puesta_A_Cero_Consumiciones.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Puesta_A_Cero_Consumiciones.BloquearEdicion = False
        Me.Opcion_Puesta_A_Cero_Consumiciones.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Puesta_A_Cero_Consumiciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Opcion_Puesta_A_Cero_Consumiciones", True))
        Me.Opcion_Puesta_A_Cero_Consumiciones.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Borrar Todo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Borrar Hasta >>"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Pedir Fecha"
        Me.Opcion_Puesta_A_Cero_Consumiciones.Items.Add(ValueListItem1)
        Me.Opcion_Puesta_A_Cero_Consumiciones.Items.Add(ValueListItem2)
        Me.Opcion_Puesta_A_Cero_Consumiciones.Items.Add(ValueListItem3)
        Me.Opcion_Puesta_A_Cero_Consumiciones.ItemSpacingHorizontal = 2
        Me.Opcion_Puesta_A_Cero_Consumiciones.ItemSpacingVertical = 2
        Me.Opcion_Puesta_A_Cero_Consumiciones.Location = New System.Drawing.Point(70, 45)
        Me.Opcion_Puesta_A_Cero_Consumiciones.Name = "Opcion_Puesta_A_Cero_Consumiciones"
        Me.Opcion_Puesta_A_Cero_Consumiciones.Size = New System.Drawing.Size(118, 60)
        Me.Opcion_Puesta_A_Cero_Consumiciones.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.PassWord_Perchas)
        Me.GroupBox1.Controls.Add(Me.Dias_Antes_Perchas)
        Me.GroupBox1.Controls.Add(Me.Opcion_Puesta_A_Cero_Perchas)
        Me.GroupBox1.Controls.Add(Me.PerchasPasswordLabel)
        Me.GroupBox1.Controls.Add(Me.PerchasDaysLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(417, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 223)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configuración Puesta a Cero Perchas"
        '
        'PassWord_Perchas
        '
        Me.PassWord_Perchas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PassWord_Perchas", True))
        Me.PassWord_Perchas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassWord_Perchas.Location = New System.Drawing.Point(233, 152)
        Me.PassWord_Perchas.Name = "PassWord_Perchas"
        Me.PassWord_Perchas.Size = New System.Drawing.Size(78, 22)
        Me.PassWord_Perchas.TabIndex = 7
        '
        'Dias_Antes_Perchas
        '
        Me.Dias_Antes_Perchas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Dias_Antes_Perchas", True))
        Me.Dias_Antes_Perchas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dias_Antes_Perchas.Location = New System.Drawing.Point(194, 58)
        Me.Dias_Antes_Perchas.Name = "Dias_Antes_Perchas"
        Me.Dias_Antes_Perchas.Size = New System.Drawing.Size(43, 22)
        Me.Dias_Antes_Perchas.TabIndex = 6
        Me.Dias_Antes_Perchas.Value = Nothing
        '
        'Opcion_Puesta_A_Cero_Perchas
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opcion_Puesta_A_Cero_Perchas.Appearance = Appearance3
        Me.Opcion_Puesta_A_Cero_Perchas.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Puesta_A_Cero_Perchas.BloquearEdicion = False
        Me.Opcion_Puesta_A_Cero_Perchas.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Puesta_A_Cero_Perchas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Opcion_Puesta_A_Cero_Perchas", True))
        Me.Opcion_Puesta_A_Cero_Perchas.ItemAppearance = Appearance4
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Borrar Todo"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Borrar Hasta >>"
        ValueListItem6.DataValue = 3
        ValueListItem6.DisplayText = "Pedir Fecha"
        Me.Opcion_Puesta_A_Cero_Perchas.Items.Add(ValueListItem4)
        Me.Opcion_Puesta_A_Cero_Perchas.Items.Add(ValueListItem5)
        Me.Opcion_Puesta_A_Cero_Perchas.Items.Add(ValueListItem6)
        Me.Opcion_Puesta_A_Cero_Perchas.ItemSpacingHorizontal = 2
        Me.Opcion_Puesta_A_Cero_Perchas.ItemSpacingVertical = 2
        Me.Opcion_Puesta_A_Cero_Perchas.Location = New System.Drawing.Point(70, 45)
        Me.Opcion_Puesta_A_Cero_Perchas.Name = "Opcion_Puesta_A_Cero_Perchas"
        Me.Opcion_Puesta_A_Cero_Perchas.Size = New System.Drawing.Size(118, 60)
        Me.Opcion_Puesta_A_Cero_Perchas.TabIndex = 5
        '
        'PerchasPasswordLabel
        '
        Me.PerchasPasswordLabel.AutoSize = True
        Me.PerchasPasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerchasPasswordLabel.Location = New System.Drawing.Point(28, 155)
        Me.PerchasPasswordLabel.Name = "PassWordLabel"
        Me.PerchasPasswordLabel.Size = New System.Drawing.Size(192, 15)
        Me.PerchasPasswordLabel.TabIndex = 4
        Me.PerchasPasswordLabel.Text = "PassWord para la Puesta a Cero"
        '
        'PerchasDaysLabel
        '
        Me.PerchasDaysLabel.AutoSize = True
        Me.PerchasDaysLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerchasDaysLabel.Location = New System.Drawing.Point(243, 62)
        Me.PerchasDaysLabel.Name = "Opcion_Puesta_A_CeroLabel"
        Me.PerchasDaysLabel.Size = New System.Drawing.Size(68, 15)
        Me.PerchasDaysLabel.TabIndex = 0
        Me.PerchasDaysLabel.Text = "Días Antes"
        '
        'MainTabs
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance5
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.Appearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.ClientAreaAppearance = Appearance7
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(21, 67)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(827, 307)
        Me.MainTabs.TabIndex = 31
        Tab1.TabPage = Me.UltraTabPageControl1
        Tab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {Tab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(823, 281)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1200, 39)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 32
        Me.Codigo.Value = Nothing
        '
        'FormConfig_PuestaACeroDis
        '
        Me.ClientSize = New System.Drawing.Size(865, 391)
        Me.Name = "FormConfig_PuestaACeroDis"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PassWord_Consumiciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfig_PuestaACeroDis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dias_Antes_Consumiciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opcion_Puesta_A_Cero_Consumiciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PassWord_Perchas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dias_Antes_Perchas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opcion_Puesta_A_Cero_Perchas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DsConfig_PuestaACeroDis As CapaDatos.DsConfig_PuestaACeroDis
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Opcion_Puesta_A_Cero_Perchas As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PassWord_Consumiciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Dias_Antes_Consumiciones As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Opcion_Puesta_A_Cero_Consumiciones As CapaUtil.TellaNoEditorOption
    Friend WithEvents PassWord_Perchas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Dias_Antes_Perchas As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PerchasPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PerchasDaysLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PassWord_ConsumicionesLabel As Label
End Class
