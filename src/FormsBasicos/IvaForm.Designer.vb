<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IvaForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GeneralDataTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PendingChangeLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IvaDataSet = New CapaDatos.DsIva()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblRecargo = New System.Windows.Forms.Label()
        Me.Iva = New CapaUtil.TellaNoEditorNumerico()
        Me.Recargo = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaPercentLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExternalId = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.SharedControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.LblModoIVA = New System.Windows.Forms.Label()
        Me.IvaModeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralDataTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Recargo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ExternalId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.IvaModeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(664, 389)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'GeneralDataTabPage
        '
        Me.GeneralDataTabPage.Controls.Add(Me.PendingChangeLabel)
        Me.GeneralDataTabPage.Controls.Add(Me.GroupBox3)
        Me.GeneralDataTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralDataTabPage.Name = "UltraTabPageControl3"
        Me.GeneralDataTabPage.Size = New System.Drawing.Size(646, 309)
        '
        'PendingChangeLabel
        '
        Me.PendingChangeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PendingChangeLabel.BackColor = System.Drawing.Color.Red
        Me.PendingChangeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingChangeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingChangeLabel.ForeColor = System.Drawing.Color.White
        Me.PendingChangeLabel.Location = New System.Drawing.Point(52, 21)
        Me.PendingChangeLabel.Name = "lblCambioProgramadoIVA"
        Me.PendingChangeLabel.Size = New System.Drawing.Size(543, 44)
        Me.PendingChangeLabel.TabIndex = 83
        Me.PendingChangeLabel.Text = "CAMBIO IVA"
        Me.PendingChangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PendingChangeLabel.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.IvaModeCombo)
        Me.GroupBox3.Controls.Add(Me.LblModoIVA)
        Me.GroupBox3.Controls.Add(Me.Codigo)
        Me.GroupBox3.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox3.Controls.Add(Me.LblCodigo)
        Me.GroupBox3.Controls.Add(Me.LblRecargo)
        Me.GroupBox3.Controls.Add(Me.Iva)
        Me.GroupBox3.Controls.Add(Me.Recargo)
        Me.GroupBox3.Controls.Add(Me.IvaPercentLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(52, 68)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(543, 212)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.IvaBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(139, 39)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'IvaBindingSource
        '
        Me.IvaBindingSource.DataMember = "Iva"
        Me.IvaBindingSource.DataSource = Me.IvaDataSet
        '
        'IvaDataSet
        '
        Me.IvaDataSet.DataSetName = "DsIva"
        Me.IvaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.BackColor = System.Drawing.Color.Transparent
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(201, 39)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 81
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = False
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(28, 43)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'LblRecargo
        '
        Me.LblRecargo.AutoSize = True
        Me.LblRecargo.BackColor = System.Drawing.Color.Transparent
        Me.LblRecargo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRecargo.Location = New System.Drawing.Point(28, 114)
        Me.LblRecargo.Name = "LblRecargo"
        Me.LblRecargo.Size = New System.Drawing.Size(67, 15)
        Me.LblRecargo.TabIndex = 79
        Me.LblRecargo.Text = "% Recargo"
        '
        'Iva
        '
        Me.Iva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.IvaBindingSource, "Iva", True))
        Me.Iva.Location = New System.Drawing.Point(139, 74)
        Me.Iva.Name = "Iva"
        Me.Iva.Size = New System.Drawing.Size(56, 22)
        Me.Iva.TabIndex = 78
        Me.Iva.Value = Nothing
        '
        'Recargo
        '
        Me.Recargo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.IvaBindingSource, "Recargo", True))
        Me.Recargo.Location = New System.Drawing.Point(139, 111)
        Me.Recargo.Name = "Recargo"
        Me.Recargo.Size = New System.Drawing.Size(56, 22)
        Me.Recargo.TabIndex = 80
        Me.Recargo.Value = Nothing
        '
        'IvaPercentLabel
        '
        Me.IvaPercentLabel.AutoSize = True
        Me.IvaPercentLabel.BackColor = System.Drawing.Color.Transparent
        Me.IvaPercentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IvaPercentLabel.Location = New System.Drawing.Point(28, 77)
        Me.IvaPercentLabel.Name = "LblIva"
        Me.IvaPercentLabel.Size = New System.Drawing.Size(35, 15)
        Me.IvaPercentLabel.TabIndex = 77
        Me.IvaPercentLabel.Text = "% Iva"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(646, 309)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ExternalId)
        Me.GroupBox1.Location = New System.Drawing.Point(52, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(543, 172)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(144, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 15)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Referencia ECI"
        '
        'ExternalId
        '
        Me.ExternalId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.IvaBindingSource, "ExternalId", True))
        Me.ExternalId.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExternalId.Location = New System.Drawing.Point(255, 84)
        Me.ExternalId.Name = "ExternalId"
        Me.ExternalId.Size = New System.Drawing.Size(144, 22)
        Me.ExternalId.TabIndex = 96
        '
        'MainTabControl
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance19
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.ClientAreaAppearance = Appearance21
        Me.MainTabControl.Controls.Add(Me.SharedControlsPage)
        Me.MainTabControl.Controls.Add(Me.GeneralDataTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 47)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.SharedControlsPage
        Me.MainTabControl.Size = New System.Drawing.Size(650, 335)
        Me.MainTabControl.TabIndex = 31
        Appearance22.BackColor = System.Drawing.Color.White
        UltraTab3.ActiveAppearance = Appearance22
        UltraTab3.TabPage = Me.GeneralDataTabPage
        UltraTab3.Text = "Datos Generales"
        UltraTab4.Key = "ECI"
        UltraTab4.TabPage = Me.UltraTabPageControl1
        UltraTab4.Text = "El Corte Inglés"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3, UltraTab4})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'SharedControlsPage
        '
        Me.SharedControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedControlsPage.Name = "UltraTabSharedControlsPage2"
        Me.SharedControlsPage.Size = New System.Drawing.Size(646, 309)
        '
        'LblModoIVA
        '
        Me.LblModoIVA.AutoSize = True
        Me.LblModoIVA.BackColor = System.Drawing.Color.Transparent
        Me.LblModoIVA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblModoIVA.Location = New System.Drawing.Point(28, 150)
        Me.LblModoIVA.Name = "LblModoIVA"
        Me.LblModoIVA.Size = New System.Drawing.Size(57, 15)
        Me.LblModoIVA.TabIndex = 82
        Me.LblModoIVA.Text = "Modo Iva"
        '
        'IvaModeCombo
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.IvaModeCombo.Appearance = Appearance4
        Me.IvaModeCombo.BackColor = System.Drawing.Color.White
        Me.IvaModeCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.IvaBindingSource, "ExencionIVA", True))
        Me.IvaModeCombo.Location = New System.Drawing.Point(139, 146)
        Me.IvaModeCombo.Name = "ModoIva"
        Me.IvaModeCombo.Size = New System.Drawing.Size(385, 22)
        Me.IvaModeCombo.TabIndex = 115
        '
        'FormIva
        '
        Me.ClientSize = New System.Drawing.Size(664, 389)
        Me.Name = "FormIva"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralDataTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Iva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Recargo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ExternalId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.IvaModeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IvaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IvaDataSet As CapaDatos.DsIva
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralDataTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblRecargo As System.Windows.Forms.Label
    Friend WithEvents Recargo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaPercentLabel As System.Windows.Forms.Label
    Friend WithEvents Iva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PendingChangeLabel As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExternalId As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblModoIVA As System.Windows.Forms.Label
    Friend WithEvents IvaModeCombo As CapaUtil.TellaNoEditorCombo
End Class
