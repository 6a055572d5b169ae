<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdhocConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CodigoDeControl = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdhocDataSet = New CapaDatos.DsConfig_Adhoc()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenDashboardButton = New CapaUtil.TellaNoBotonBuscador()
        Me.BtnProbarConexion = New CapaUtil.TellaNoBotonBuscador()
        Me.Nexus_UrlDashboard = New CapaUtil.TellaNoEditorTexto()
        Me.DashboardUrlLabel = New System.Windows.Forms.Label()
        Me.Nexus_Activo = New CapaUtil.TellaNoEditorCheck()
        Me.Nexus_UrlApi = New CapaUtil.TellaNoEditorTexto()
        Me.Nexus_ActivarLog = New CapaUtil.TellaNoEditorCheck()
        Me.ApiUrlLabel = New System.Windows.Forms.Label()
        Me.LabelAdhocApiKey = New System.Windows.Forms.Label()
        Me.Nexus_ApiKey = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CodigoDeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdhocDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nexus_UrlDashboard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nexus_UrlApi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nexus_ApiKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Size = New System.Drawing.Size(698, 632)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(670, 548)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CodigoDeControl)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.OpenDashboardButton)
        Me.Panel1.Controls.Add(Me.BtnProbarConexion)
        Me.Panel1.Controls.Add(Me.Nexus_UrlDashboard)
        Me.Panel1.Controls.Add(Me.DashboardUrlLabel)
        Me.Panel1.Controls.Add(Me.Nexus_Activo)
        Me.Panel1.Controls.Add(Me.Nexus_UrlApi)
        Me.Panel1.Controls.Add(Me.Nexus_ActivarLog)
        Me.Panel1.Controls.Add(Me.ApiUrlLabel)
        Me.Panel1.Controls.Add(Me.LabelAdhocApiKey)
        Me.Panel1.Controls.Add(Me.Nexus_ApiKey)
        Me.Panel1.Location = New System.Drawing.Point(23, 72)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 378)
        Me.Panel1.TabIndex = 485
        '
        'CodigoDeControl
        '
        Me.CodigoDeControl.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoDeControl", True))
        Me.CodigoDeControl.Location = New System.Drawing.Point(426, 215)
        Me.CodigoDeControl.Name = "CodigoDeControl"
        Me.CodigoDeControl.Size = New System.Drawing.Size(149, 22)
        Me.CodigoDeControl.TabIndex = 490
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Adhoc"
        Me.ConfigBindingSource.DataSource = Me.AdhocDataSet
        '
        'AdhocDataSet
        '
        Me.AdhocDataSet.DataSetName = "DsConfig_Adhoc"
        Me.AdhocDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(290, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 15)
        Me.Label1.TabIndex = 489
        Me.Label1.Text = "Código de Control"
        '
        'OpenDashboardButton
        '
        Me.OpenDashboardButton.CausesValidation = False
        Me.OpenDashboardButton.Cfg01_ControlEnlace = Nothing
        Me.OpenDashboardButton.Cfg02_TablaSQL = Nothing
        Me.OpenDashboardButton.Cfg03_ColumnasSQL = "*"
        Me.OpenDashboardButton.Cfg04_WhereSQL = ""
        Me.OpenDashboardButton.Cfg05_OrderBySQL = ""
        Me.OpenDashboardButton.Cfg06_Enlazado_A_Clave = False
        Me.OpenDashboardButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDashboardButton.Location = New System.Drawing.Point(338, 276)
        Me.OpenDashboardButton.Name = "BtnDashboard"
        Me.OpenDashboardButton.Size = New System.Drawing.Size(135, 26)
        Me.OpenDashboardButton.TabIndex = 488
        Me.OpenDashboardButton.TabStop = False
        Me.OpenDashboardButton.Text = "Abrir Dashboard"
        Me.OpenDashboardButton.UseVisualStyleBackColor = True
        '
        'BtnProbarConexion
        '
        Me.BtnProbarConexion.CausesValidation = False
        Me.BtnProbarConexion.Cfg01_ControlEnlace = Nothing
        Me.BtnProbarConexion.Cfg02_TablaSQL = Nothing
        Me.BtnProbarConexion.Cfg03_ColumnasSQL = "*"
        Me.BtnProbarConexion.Cfg04_WhereSQL = ""
        Me.BtnProbarConexion.Cfg05_OrderBySQL = ""
        Me.BtnProbarConexion.Cfg06_Enlazado_A_Clave = False
        Me.BtnProbarConexion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProbarConexion.Location = New System.Drawing.Point(136, 276)
        Me.BtnProbarConexion.Name = "BtnProbarConexion"
        Me.BtnProbarConexion.Size = New System.Drawing.Size(135, 26)
        Me.BtnProbarConexion.TabIndex = 487
        Me.BtnProbarConexion.TabStop = False
        Me.BtnProbarConexion.Text = "Probar Conexión"
        Me.BtnProbarConexion.UseVisualStyleBackColor = True
        '
        'Nexus_UrlDashboard
        '
        Me.Nexus_UrlDashboard.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nexus_UrlDashboard", True))
        Me.Nexus_UrlDashboard.Location = New System.Drawing.Point(191, 186)
        Me.Nexus_UrlDashboard.Name = "Nexus_UrlDashboard"
        Me.Nexus_UrlDashboard.Size = New System.Drawing.Size(384, 22)
        Me.Nexus_UrlDashboard.TabIndex = 486
        '
        'DashboardUrlLabel
        '
        Me.DashboardUrlLabel.AutoSize = True
        Me.DashboardUrlLabel.BackColor = System.Drawing.Color.Transparent
        Me.DashboardUrlLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DashboardUrlLabel.Location = New System.Drawing.Point(55, 189)
        Me.DashboardUrlLabel.Name = "LabelAdhocUrlDashboard"
        Me.DashboardUrlLabel.Size = New System.Drawing.Size(95, 15)
        Me.DashboardUrlLabel.TabIndex = 485
        Me.DashboardUrlLabel.Text = "URL Dashboard"
        '
        'Nexus_Activo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Nexus_Activo.Appearance = Appearance1
        Me.Nexus_Activo.BackColor = System.Drawing.Color.Transparent
        Me.Nexus_Activo.BitAsociado = 0
        Me.Nexus_Activo.BloquearEdicion = False
        Me.Nexus_Activo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Nexus_Activo", True))
        Me.Nexus_Activo.Location = New System.Drawing.Point(191, 56)
        Me.Nexus_Activo.Name = "Nexus_Activo"
        Me.Nexus_Activo.Size = New System.Drawing.Size(282, 24)
        Me.Nexus_Activo.TabIndex = 484
        Me.Nexus_Activo.Text = "Activar Adhoc"
        '
        'Nexus_UrlApi
        '
        Me.Nexus_UrlApi.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nexus_UrlApi", True))
        Me.Nexus_UrlApi.Location = New System.Drawing.Point(191, 158)
        Me.Nexus_UrlApi.Name = "Nexus_UrlApi"
        Me.Nexus_UrlApi.Size = New System.Drawing.Size(384, 22)
        Me.Nexus_UrlApi.TabIndex = 480
        '
        'Nexus_ActivarLog
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Nexus_ActivarLog.Appearance = Appearance4
        Me.Nexus_ActivarLog.BackColor = System.Drawing.Color.Transparent
        Me.Nexus_ActivarLog.BitAsociado = 0
        Me.Nexus_ActivarLog.BloquearEdicion = False
        Me.Nexus_ActivarLog.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Nexus_ActivarLog", True))
        Me.Nexus_ActivarLog.Location = New System.Drawing.Point(58, 213)
        Me.Nexus_ActivarLog.Name = "Nexus_ActivarLog"
        Me.Nexus_ActivarLog.Size = New System.Drawing.Size(138, 24)
        Me.Nexus_ActivarLog.TabIndex = 483
        Me.Nexus_ActivarLog.Text = "Activar Log"
        '
        'ApiUrlLabel
        '
        Me.ApiUrlLabel.AutoSize = True
        Me.ApiUrlLabel.BackColor = System.Drawing.Color.Transparent
        Me.ApiUrlLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApiUrlLabel.Location = New System.Drawing.Point(55, 161)
        Me.ApiUrlLabel.Name = "LabelAdhocUrlApi"
        Me.ApiUrlLabel.Size = New System.Drawing.Size(52, 15)
        Me.ApiUrlLabel.TabIndex = 479
        Me.ApiUrlLabel.Text = "URL API"
        '
        'LabelAdhocApiKey
        '
        Me.LabelAdhocApiKey.AutoSize = True
        Me.LabelAdhocApiKey.BackColor = System.Drawing.Color.Transparent
        Me.LabelAdhocApiKey.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAdhocApiKey.Location = New System.Drawing.Point(55, 133)
        Me.LabelAdhocApiKey.Name = "LabelAdhocApiKey"
        Me.LabelAdhocApiKey.Size = New System.Drawing.Size(50, 15)
        Me.LabelAdhocApiKey.TabIndex = 481
        Me.LabelAdhocApiKey.Text = "API Key"
        '
        'Nexus_ApiKey
        '
        Me.Nexus_ApiKey.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nexus_ApiKey", True))
        Me.Nexus_ApiKey.Location = New System.Drawing.Point(191, 130)
        Me.Nexus_ApiKey.Name = "Nexus_ApiKey"
        Me.Nexus_ApiKey.Size = New System.Drawing.Size(384, 22)
        Me.Nexus_ApiKey.TabIndex = 482
        '
        'MainTabs
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance2
        Me.MainTabs.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance5
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance3
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(12, 47)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(674, 574)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(670, 548)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(529, 53)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 32
        Me.Codigo.Value = Nothing
        '
        'AdhocConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(698, 632)
        Me.Name = "FormConfig_Adhoc"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CodigoDeControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdhocDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nexus_UrlDashboard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nexus_UrlApi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nexus_ApiKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LabelAdhocApiKey As System.Windows.Forms.Label
    Friend WithEvents Nexus_ApiKey As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ApiUrlLabel As System.Windows.Forms.Label
    Friend WithEvents Nexus_UrlApi As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nexus_ActivarLog As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Nexus_Activo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Nexus_UrlDashboard As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DashboardUrlLabel As System.Windows.Forms.Label
    Friend WithEvents BtnProbarConexion As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents OpenDashboardButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AdhocDataSet As CapaDatos.DsConfig_Adhoc
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoDeControl As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
