<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigGstock
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ConfigTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsGstock
    Friend WithEvents Client_secret As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Client_id As CapaUtil.TellaNoEditorTextoShared
    Friend WithEvents PrimerDiaEnvio As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SyncDateLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DsGstock As CapaDatos.DsGstock

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim lblClient_Secret As System.Windows.Forms.Label
        Dim lblClient_ID As System.Windows.Forms.Label
        Dim lblPrimerDia As System.Windows.Forms.Label
        Dim lblFechaSync As System.Windows.Forms.Label
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Tab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SyncDateLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsGstock
        Me.PrimerDiaEnvio = New CapaUtil.TellaNoEditorFecha
        Me.Client_secret = New CapaUtil.TellaNoEditorTexto
        Me.Client_id = New CapaUtil.TellaNoEditorTextoShared
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.ConfigTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.DsGstock = New CapaDatos.DsGstock
        lblClient_Secret = New System.Windows.Forms.Label
        lblClient_ID = New System.Windows.Forms.Label
        lblPrimerDia = New System.Windows.Forms.Label
        lblFechaSync = New System.Windows.Forms.Label
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimerDiaEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Client_secret, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Client_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigTabControl.SuspendLayout()
        CType(Me.DsGstock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ConfigTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(736, 298)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConfigTabControl, 0)
        '
        'lblClient_Secret
        '
        lblClient_Secret.AutoSize = True
        lblClient_Secret.BackColor = System.Drawing.Color.Transparent
        lblClient_Secret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblClient_Secret.Location = New System.Drawing.Point(28, 132)
        lblClient_Secret.Name = "lblClient_Secret"
        lblClient_Secret.Size = New System.Drawing.Size(80, 15)
        lblClient_Secret.TabIndex = 136
        lblClient_Secret.Text = "Client Secret"
        '
        'lblClient_ID
        '
        lblClient_ID.AutoSize = True
        lblClient_ID.BackColor = System.Drawing.Color.Transparent
        lblClient_ID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblClient_ID.Location = New System.Drawing.Point(28, 96)
        lblClient_ID.Name = "lblClient_ID"
        lblClient_ID.Size = New System.Drawing.Size(53, 15)
        lblClient_ID.TabIndex = 134
        lblClient_ID.Text = "Client ID"
        '
        'lblPrimerDia
        '
        lblPrimerDia.AutoSize = True
        lblPrimerDia.BackColor = System.Drawing.Color.Transparent
        lblPrimerDia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPrimerDia.Location = New System.Drawing.Point(28, 60)
        lblPrimerDia.Name = "lblPrimerDia"
        lblPrimerDia.Size = New System.Drawing.Size(116, 15)
        lblPrimerDia.TabIndex = 145
        lblPrimerDia.Text = "Primer día de envío"
        '
        'lblFechaSync
        '
        lblFechaSync.BackColor = System.Drawing.Color.Transparent
        lblFechaSync.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFechaSync.Location = New System.Drawing.Point(322, 60)
        lblFechaSync.Name = "lblFechaSync"
        lblFechaSync.Size = New System.Drawing.Size(158, 14)
        lblFechaSync.TabIndex = 415
        lblFechaSync.Text = "Fecha Sincronización"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(lblFechaSync)
        Me.UltraTabPageControl3.Controls.Add(Me.SyncDateLabel)
        Me.UltraTabPageControl3.Controls.Add(lblPrimerDia)
        Me.UltraTabPageControl3.Controls.Add(Me.PrimerDiaEnvio)
        Me.UltraTabPageControl3.Controls.Add(lblClient_Secret)
        Me.UltraTabPageControl3.Controls.Add(Me.Client_secret)
        Me.UltraTabPageControl3.Controls.Add(lblClient_ID)
        Me.UltraTabPageControl3.Controls.Add(Me.Client_id)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(693, 208)
        '
        'SyncDateLabel
        '
        Me.SyncDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SyncDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SyncDateLabel.Cfg01_ControlEnlace = Nothing
        Me.SyncDateLabel.cfg02_TablaLectura = Nothing
        Me.SyncDateLabel.cfg03_ColumnaLectura = Nothing
        Me.SyncDateLabel.cfg04_ColumnaMostrar = Nothing
        Me.SyncDateLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "FechaSync", True))
        Me.SyncDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncDateLabel.Location = New System.Drawing.Point(481, 57)
        Me.SyncDateLabel.Name = "FechaSincronizacion"
        Me.SyncDateLabel.Size = New System.Drawing.Size(168, 21)
        Me.SyncDateLabel.TabIndex = 414
        Me.SyncDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncDateLabel.UseCompatibleTextRendering = True
        Me.SyncDateLabel.UseMnemonic = False
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Gstock"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsGstock"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrimerDiaEnvio
        '
        Appearance100.BackColor = System.Drawing.Color.White
        Appearance100.BackColorDisabled = System.Drawing.Color.White
        Me.PrimerDiaEnvio.Appearance = Appearance100
        Me.PrimerDiaEnvio.DataBindings.Add(New System.Windows.Forms.Binding("DateTime", Me.ConfigBindingSource, "FechaInicial", True))
        Me.PrimerDiaEnvio.DataFilter = zFiltroGridFecha3
        Me.PrimerDiaEnvio.Location = New System.Drawing.Point(160, 56)
        Me.PrimerDiaEnvio.Name = "PrimerDiaEnvio"
        Me.PrimerDiaEnvio.Size = New System.Drawing.Size(113, 22)
        Me.PrimerDiaEnvio.TabIndex = 144
        '
        'Client_secret
        '
        Me.Client_secret.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Client_secret", True))
        Me.Client_secret.Location = New System.Drawing.Point(160, 128)
        Me.Client_secret.Name = "Client_secret"
        Me.Client_secret.Size = New System.Drawing.Size(491, 22)
        Me.Client_secret.TabIndex = 137
        '
        'Client_id
        '
        Me.Client_id.DataBindings.Add(New System.Windows.Forms.Binding("ValueShared", Me.ConfigBindingSource, "Client_id", True))
        Me.Client_id.Location = New System.Drawing.Point(160, 92)
        Me.Client_id.Name = "Client_id"
        Me.Client_id.Size = New System.Drawing.Size(491, 22)
        Me.Client_id.TabIndex = 135
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(28, -4)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(46, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 75
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'ConfigTabControl
        '
        Appearance101.BackColor = System.Drawing.Color.White
        Me.ConfigTabControl.ActiveTabAppearance = Appearance101
        Me.ConfigTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance102.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance102.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance102.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance102.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance102.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ConfigTabControl.Appearance = Appearance102
        Appearance103.BackColor = System.Drawing.Color.White
        Appearance103.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance103.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance103.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance103.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance103.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ConfigTabControl.ClientAreaAppearance = Appearance103
        Me.ConfigTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.ConfigTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.ConfigTabControl.Location = New System.Drawing.Point(19, 48)
        Me.ConfigTabControl.Name = "UltraTabControl2"
        Me.ConfigTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.ConfigTabControl.Size = New System.Drawing.Size(697, 234)
        Me.ConfigTabControl.TabIndex = 35
        Appearance97.BackColor = System.Drawing.Color.White
        Tab3.ActiveAppearance = Appearance97
        Tab3.TabPage = Me.UltraTabPageControl3
        Tab3.Text = "Parámetros de Configuración"
        Me.ConfigTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {Tab3})
        Me.ConfigTabControl.TabStop = False
        Me.ConfigTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GdiPlus
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(693, 208)
        '
        'DsGstock
        '
        Me.DsGstock.DataSetName = "DsGstock"
        Me.DsGstock.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormConfigGstock
        '
        Me.ClientSize = New System.Drawing.Size(736, 298)
        Me.Name = "FormConfigGstock"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimerDiaEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Client_secret, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Client_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigTabControl.ResumeLayout(False)
        CType(Me.DsGstock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
