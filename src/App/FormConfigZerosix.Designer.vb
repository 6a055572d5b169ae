<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigZerosix
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UserIdLabel As System.Windows.Forms.Label
        Dim TokenLabel As System.Windows.Forms.Label
        Dim ApiUri2Label As System.Windows.Forms.Label
        Dim ApiUriLabel As System.Windows.Forms.Label
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ZuplyitPanel = New System.Windows.Forms.Panel()
        Me.ApiUriTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigZerosix = New CapaDatos.DsConfigZerosix()
        Me.ApiUri2TextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.PanelZerosix = New System.Windows.Forms.Panel()
        Me.UserIdTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.TokenTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.TypeOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.ActivarLogTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.ActivoTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.DeleteLineButton = New System.Windows.Forms.ToolStripButton()
        UserIdLabel = New System.Windows.Forms.Label()
        TokenLabel = New System.Windows.Forms.Label()
        ApiUri2Label = New System.Windows.Forms.Label()
        ApiUriLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.ZuplyitPanel.SuspendLayout()
        CType(Me.ApiUriTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigZerosix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApiUri2TextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelZerosix.SuspendLayout()
        CType(Me.UserIdTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokenTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(700, 308)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'UserIdLabel
        '
        UserIdLabel.AutoSize = True
        UserIdLabel.BackColor = System.Drawing.Color.Transparent
        UserIdLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UserIdLabel.Location = New System.Drawing.Point(111, 16)
        UserIdLabel.Name = "UserIdLabel"
        UserIdLabel.Size = New System.Drawing.Size(47, 15)
        UserIdLabel.TabIndex = 10
        UserIdLabel.Text = "User Id"
        '
        'TokenLabel
        '
        TokenLabel.AutoSize = True
        TokenLabel.BackColor = System.Drawing.Color.Transparent
        TokenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TokenLabel.Location = New System.Drawing.Point(111, 50)
        TokenLabel.Name = "TokenLabel"
        TokenLabel.Size = New System.Drawing.Size(41, 15)
        TokenLabel.TabIndex = 12
        TokenLabel.Text = "Token"
        '
        'ApiUri2Label
        '
        ApiUri2Label.AutoSize = True
        ApiUri2Label.Location = New System.Drawing.Point(12, 59)
        ApiUri2Label.Name = "ApiUri2Label"
        ApiUri2Label.Size = New System.Drawing.Size(63, 15)
        ApiUri2Label.TabIndex = 2
        ApiUri2Label.Text = "URL Envío"
        '
        'ApiUriLabel
        '
        ApiUriLabel.AutoSize = True
        ApiUriLabel.Location = New System.Drawing.Point(12, 22)
        ApiUriLabel.Name = "ApiUriLabel"
        ApiUriLabel.Size = New System.Drawing.Size(83, 15)
        ApiUriLabel.TabIndex = 0
        ApiUriLabel.Text = "URL Consulta"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelZerosix)
        Me.UltraTabPageControl1.Controls.Add(Me.TypeOptionSet)
        Me.UltraTabPageControl1.Controls.Add(Me.ActivarLogTellaNoEditorCheck)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl1.Controls.Add(Me.ActivoTellaNoEditorCheck)
        Me.UltraTabPageControl1.Controls.Add(Me.ZuplyitPanel)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 24)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(672, 186)
        '
        'ZuplyitPanel
        '
        Me.ZuplyitPanel.BackColor = System.Drawing.Color.White
        Me.ZuplyitPanel.Controls.Add(Me.ApiUriTellaNoEditorTexto)
        Me.ZuplyitPanel.Controls.Add(Me.ApiUri2TextEditor)
        Me.ZuplyitPanel.Controls.Add(ApiUri2Label)
        Me.ZuplyitPanel.Controls.Add(ApiUriLabel)
        Me.ZuplyitPanel.Location = New System.Drawing.Point(14, 59)
        Me.ZuplyitPanel.Name = "ZuplyitPanel"
        Me.ZuplyitPanel.Size = New System.Drawing.Size(640, 86)
        Me.ZuplyitPanel.TabIndex = 17
        '
        'ApiUriTellaNoEditorTexto
        '
        Me.ApiUriTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ApiUri", True))
        Me.ApiUriTellaNoEditorTexto.Location = New System.Drawing.Point(104, 19)
        Me.ApiUriTellaNoEditorTexto.Name = "ApiUriTellaNoEditorTexto"
        Me.ApiUriTellaNoEditorTexto.Size = New System.Drawing.Size(518, 22)
        Me.ApiUriTellaNoEditorTexto.TabIndex = 6
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Zerosix"
        Me.ConfigBindingSource.DataSource = Me.DsConfigZerosix
        '
        'DsConfigZerosix
        '
        Me.DsConfigZerosix.DataSetName = "DsConfigZerosix"
        Me.DsConfigZerosix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApiUri2TextEditor
        '
        Me.ApiUri2TextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ApiUri2", True))
        Me.ApiUri2TextEditor.Location = New System.Drawing.Point(104, 56)
        Me.ApiUri2TextEditor.Name = "ApiUri2TellaNoEditorTexto"
        Me.ApiUri2TextEditor.Size = New System.Drawing.Size(518, 22)
        Me.ApiUri2TextEditor.TabIndex = 5
        '
        'PanelZerosix
        '
        Me.PanelZerosix.BackColor = System.Drawing.Color.White
        Me.PanelZerosix.Controls.Add(UserIdLabel)
        Me.PanelZerosix.Controls.Add(TokenLabel)
        Me.PanelZerosix.Controls.Add(Me.UserIdTellaNoEditorTexto)
        Me.PanelZerosix.Controls.Add(Me.TokenTellaNoEditorTexto)
        Me.PanelZerosix.Location = New System.Drawing.Point(14, 68)
        Me.PanelZerosix.Name = "PanelZerosix"
        Me.PanelZerosix.Size = New System.Drawing.Size(640, 86)
        Me.PanelZerosix.TabIndex = 16
        '
        'UserIdTellaNoEditorTexto
        '
        Me.UserIdTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "UserId", True))
        Me.UserIdTellaNoEditorTexto.Location = New System.Drawing.Point(203, 13)
        Me.UserIdTellaNoEditorTexto.Name = "UserIdTellaNoEditorTexto"
        Me.UserIdTellaNoEditorTexto.Size = New System.Drawing.Size(327, 22)
        Me.UserIdTellaNoEditorTexto.TabIndex = 11
        '
        'TokenTellaNoEditorTexto
        '
        Me.TokenTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Token", True))
        Me.TokenTellaNoEditorTexto.Location = New System.Drawing.Point(203, 47)
        Me.TokenTellaNoEditorTexto.Name = "TokenTellaNoEditorTexto"
        Me.TokenTellaNoEditorTexto.Size = New System.Drawing.Size(327, 22)
        Me.TokenTellaNoEditorTexto.TabIndex = 13
        '
        'TypeOptionSet
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TypeOptionSet.Appearance = Appearance7
        Me.TypeOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.TypeOptionSet.BloquearEdicion = False
        Me.TypeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TypeOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo", True))
        Me.TypeOptionSet.ItemAppearance = Appearance8
        ValueListItem1.DataValue = CType(1, Short)
        ValueListItem1.DisplayText = "Zerosix"
        ValueListItem2.DataValue = CType(2, Short)
        ValueListItem2.DisplayText = "Zuplyit"
        Me.TypeOptionSet.Items.Add(ValueListItem1)
        Me.TypeOptionSet.Items.Add(ValueListItem2)
        Me.TypeOptionSet.ItemSpacingHorizontal = 10
        Me.TypeOptionSet.Location = New System.Drawing.Point(258, 14)
        Me.TypeOptionSet.Name = "TipoTellaNoEditorOption"
        Me.TypeOptionSet.Size = New System.Drawing.Size(157, 22)
        Me.TypeOptionSet.TabIndex = 15
        '
        'ActivarLogTellaNoEditorCheck
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Me.ActivarLogTellaNoEditorCheck.Appearance = Appearance9
        Me.ActivarLogTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActivarLogTellaNoEditorCheck.BitAsociado = 0
        Me.ActivarLogTellaNoEditorCheck.BloquearEdicion = False
        Me.ActivarLogTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance10.FontData.BoldAsString = "True"
        Me.ActivarLogTellaNoEditorCheck.CheckedAppearance = Appearance10
        Me.ActivarLogTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivarLog", True))
        Me.ActivarLogTellaNoEditorCheck.Location = New System.Drawing.Point(285, 155)
        Me.ActivarLogTellaNoEditorCheck.Name = "ActivarLogTellaNoEditorCheck"
        Me.ActivarLogTellaNoEditorCheck.Size = New System.Drawing.Size(102, 20)
        Me.ActivarLogTellaNoEditorCheck.TabIndex = 14
        Me.ActivarLogTellaNoEditorCheck.Text = "Activar Log"
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(13, 0)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(49, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 1
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'ActivoTellaNoEditorCheck
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Me.ActivoTellaNoEditorCheck.Appearance = Appearance15
        Me.ActivoTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActivoTellaNoEditorCheck.BitAsociado = 0
        Me.ActivoTellaNoEditorCheck.BloquearEdicion = False
        Me.ActivoTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivoTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activo", True))
        Me.ActivoTellaNoEditorCheck.Location = New System.Drawing.Point(285, 42)
        Me.ActivoTellaNoEditorCheck.Name = "ActivoTellaNoEditorCheck"
        Me.ActivoTellaNoEditorCheck.Size = New System.Drawing.Size(102, 20)
        Me.ActivoTellaNoEditorCheck.TabIndex = 3
        Me.ActivoTellaNoEditorCheck.Text = "Activo"
        '
        'MainTabControl
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance16
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance18
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(12, 57)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(676, 212)
        Me.MainTabControl.TabIndex = 38
        Appearance19.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        UltraTab1.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        UltraTab1.ClientAreaAppearance = Appearance21
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Parámetros de Configuración"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(672, 186)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteLineButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 283)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(700, 25)
        Me.MainToolStrip.TabIndex = 39
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'DeleteLineButton
        '
        Me.DeleteLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteLineButton.Name = "TsbBorrarLinea"
        Me.DeleteLineButton.Size = New System.Drawing.Size(122, 22)
        Me.DeleteLineButton.Text = "Borrar Configuración"
        '
        'FormConfigZerosix
        '
        Me.ClientSize = New System.Drawing.Size(700, 308)
        Me.Name = "FormConfigZerosix"
        Me.Text = "Configuración de fidelización enlazada"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.ZuplyitPanel.ResumeLayout(False)
        Me.ZuplyitPanel.PerformLayout()
        CType(Me.ApiUriTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigZerosix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApiUri2TextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelZerosix.ResumeLayout(False)
        Me.PanelZerosix.PerformLayout()
        CType(Me.UserIdTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokenTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ActivoTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DsConfigZerosix As CapaDatos.DsConfigZerosix
    Friend WithEvents UserIdTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TokenTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ActivarLogTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents DeleteLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZuplyitPanel As System.Windows.Forms.Panel
    Friend WithEvents PanelZerosix As System.Windows.Forms.Panel
    Friend WithEvents TypeOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents ApiUri2TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ApiUriTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
End Class
