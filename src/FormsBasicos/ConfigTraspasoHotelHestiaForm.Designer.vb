<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigTraspasoHotelHestiaForm
    Inherits CapaUtil.zFormBase

#Region " Código generado por el Diseñador de Windows Forms "

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UsernameLabel As System.Windows.Forms.Label
        Dim IdEstablishmentLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ActivarLogTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck
        Me.UsernameTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.IdEstablishmentTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.SharedControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigTraspasoHotel = New CapaDatos.DsConfig_TraspasoHotel
        Me.PasswordTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.IdClientTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.DefaultProductionAreaEditor = New CapaUtil.TellaNoEditorTexto
        UsernameLabel = New System.Windows.Forms.Label
        IdEstablishmentLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UsernameTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdEstablishmentTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigTraspasoHotel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdClientTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultProductionAreaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(667, 405)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UsernameLabel
        '
        UsernameLabel.AutoSize = True
        UsernameLabel.Location = New System.Drawing.Point(58, 54)
        UsernameLabel.Name = "UsernameLabel"
        UsernameLabel.Size = New System.Drawing.Size(115, 15)
        UsernameLabel.TabIndex = 10
        UsernameLabel.Text = "Nombre de usuario"
        '
        'IdEstablishmentLabel
        '
        IdEstablishmentLabel.AutoSize = True
        IdEstablishmentLabel.Location = New System.Drawing.Point(58, 138)
        IdEstablishmentLabel.Name = "IdEstablishmentLabel"
        IdEstablishmentLabel.Size = New System.Drawing.Size(111, 15)
        IdEstablishmentLabel.TabIndex = 12
        IdEstablishmentLabel.Text = "Id Establecimiento"
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl3"
        Me.GeneralTabPage.Size = New System.Drawing.Size(626, 316)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Me.DefaultProductionAreaEditor)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.IdClientTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.PasswordTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Me.ActivarLogTellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(UsernameLabel)
        Me.GroupBox1.Controls.Add(Me.UsernameTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(IdEstablishmentLabel)
        Me.GroupBox1.Controls.Add(Me.IdEstablishmentTellaNoEditorTexto)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(598, 266)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        '
        'ActivarLogTellaNoEditorCheck
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ActivarLogTellaNoEditorCheck.Appearance = Appearance5
        Me.ActivarLogTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActivarLogTellaNoEditorCheck.BitAsociado = 0
        Me.ActivarLogTellaNoEditorCheck.BloquearEdicion = False
        Me.ActivarLogTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivarLog", True))
        Me.ActivarLogTellaNoEditorCheck.Location = New System.Drawing.Point(61, 191)
        Me.ActivarLogTellaNoEditorCheck.Name = "ActivarLogTellaNoEditorCheck"
        Me.ActivarLogTellaNoEditorCheck.Size = New System.Drawing.Size(197, 20)
        Me.ActivarLogTellaNoEditorCheck.TabIndex = 14
        Me.ActivarLogTellaNoEditorCheck.Text = "Activar Log"
        '
        'UsernameTellaNoEditorTexto
        '
        Me.UsernameTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "username", True))
        Me.UsernameTellaNoEditorTexto.Location = New System.Drawing.Point(198, 51)
        Me.UsernameTellaNoEditorTexto.Name = "UsernameTellaNoEditorTexto"
        Me.UsernameTellaNoEditorTexto.Size = New System.Drawing.Size(101, 22)
        Me.UsernameTellaNoEditorTexto.TabIndex = 11
        '
        'IdEstablishmentTellaNoEditorTexto
        '
        Me.IdEstablishmentTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "idEstablishment", True))
        Me.IdEstablishmentTellaNoEditorTexto.Location = New System.Drawing.Point(198, 135)
        Me.IdEstablishmentTellaNoEditorTexto.Name = "IdEstablishmentTellaNoEditorTexto"
        Me.IdEstablishmentTellaNoEditorTexto.Size = New System.Drawing.Size(327, 22)
        Me.IdEstablishmentTellaNoEditorTexto.TabIndex = 13
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(11, 4)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(148, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 1
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Default
        Me.MainTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance4
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance2
        Me.MainTabControl.Controls.Add(Me.SharedControlsPage)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(17, 51)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.SharedControlsPage
        Me.MainTabControl.Size = New System.Drawing.Size(630, 342)
        Me.MainTabControl.TabIndex = 37
        Appearance6.BackColor = System.Drawing.Color.White
        UltraTab3.ActiveAppearance = Appearance6
        UltraTab3.TabPage = Me.GeneralTabPage
        UltraTab3.Text = "General"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'SharedControlsPage
        '
        Me.SharedControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedControlsPage.Name = "UltraTabSharedControlsPage2"
        Me.SharedControlsPage.Size = New System.Drawing.Size(626, 316)
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_TraspasoHotel_Hestia"
        Me.ConfigBindingSource.DataSource = Me.DsConfigTraspasoHotel
        '
        'DsConfigTraspasoHotel
        '
        Me.DsConfigTraspasoHotel.DataSetName = "DsConfigTraspasoHotel"
        Me.DsConfigTraspasoHotel.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(58, 82)
        Label5.Name = "PasswordLabel"
        Label5.Size = New System.Drawing.Size(73, 15)
        Label5.TabIndex = 15
        Label5.Text = "Contraseña"
        '
        'PasswordTellaNoEditorTexto
        '
        Me.PasswordTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "password", True))
        Me.PasswordTellaNoEditorTexto.Location = New System.Drawing.Point(198, 79)
        Me.PasswordTellaNoEditorTexto.Name = "PasswordTellaNoEditorTexto"
        Me.PasswordTellaNoEditorTexto.Size = New System.Drawing.Size(101, 22)
        Me.PasswordTellaNoEditorTexto.TabIndex = 16
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(58, 110)
        Label6.Name = "IdClientLabel"
        Label6.Size = New System.Drawing.Size(59, 15)
        Label6.TabIndex = 17
        Label6.Text = "Id Cliente"
        '
        'IdClientTellaNoEditorTexto
        '
        Me.IdClientTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "idClient", True))
        Me.IdClientTellaNoEditorTexto.Location = New System.Drawing.Point(198, 107)
        Me.IdClientTellaNoEditorTexto.Name = "IdClientTellaNoEditorTexto"
        Me.IdClientTellaNoEditorTexto.Size = New System.Drawing.Size(327, 22)
        Me.IdClientTellaNoEditorTexto.TabIndex = 18
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(58, 166)
        Label7.Name = "DefaultProductionAreaLabel"
        Label7.Size = New System.Drawing.Size(118, 15)
        Label7.TabIndex = 19
        Label7.Text = "Área de producción"
        '
        'DefaultProductionAreaEditor
        '
        Me.DefaultProductionAreaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DefaultProductionArea", True))
        Me.DefaultProductionAreaEditor.Location = New System.Drawing.Point(198, 163)
        Me.DefaultProductionAreaEditor.Name = "DefaultProductionAreaTellaNoEditorTexto"
        Me.DefaultProductionAreaEditor.Size = New System.Drawing.Size(327, 22)
        Me.DefaultProductionAreaEditor.TabIndex = 20
        '
        'FormConfigTraspasoHotel_Hestia
        '
        Me.ClientSize = New System.Drawing.Size(667, 405)
        Me.Name = "FormConfigTraspasoHotel_Hestia"
        Me.Text = "Configuración enlace con Hestia"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.UsernameTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdEstablishmentTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigTraspasoHotel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdClientTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultProductionAreaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfigTraspasoHotel As CapaDatos.DsConfig_TraspasoHotel
    Friend WithEvents UsernameTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IdEstablishmentTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ActivarLogTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DefaultProductionAreaEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IdClientTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PasswordTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto

#End Region

End Class
