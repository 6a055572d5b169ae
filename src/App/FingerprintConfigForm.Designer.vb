<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FingerprintConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Ultratab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.TestDeviceButton = New CapaUtil.TellaNoBotonClick
        Me.FingerprintPhoto = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Tipo_Dispositivo = New CapaUtil.TellaNoEditorOption
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FingerprintDataSet = New CapaDatos.DsConfigHuella
        Me.Activar_Huella = New CapaUtil.TellaNoEditorCheck
        Me.TabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.FingerprintPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo_Dispositivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FingerprintDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(722, 364)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.TestDeviceButton)
        Me.UltraTabPageControl1.Controls.Add(Me.FingerprintPhoto)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.Activar_Huella)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(678, 250)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(381, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "SITÚE EL DEDO PARA LECTURA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'TestDeviceButton
        '
        Me.TestDeviceButton.Location = New System.Drawing.Point(381, 170)
        Me.TestDeviceButton.Name = "Probar"
        Me.TestDeviceButton.Size = New System.Drawing.Size(125, 33)
        Me.TestDeviceButton.TabIndex = 6
        Me.TestDeviceButton.Text = "Probar Dispositivo"
        Me.TestDeviceButton.UseVisualStyleBackColor = True
        '
        'FingerprintPhoto
        '
        Me.FingerprintPhoto.BackColor = System.Drawing.Color.White
        Me.FingerprintPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FingerprintPhoto.Location = New System.Drawing.Point(512, 45)
        Me.FingerprintPhoto.Name = "FotoHuella"
        Me.FingerprintPhoto.Size = New System.Drawing.Size(129, 158)
        Me.FingerprintPhoto.TabIndex = 5
        Me.FingerprintPhoto.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Tipo_Dispositivo)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(44, 107)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(267, 114)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Dispositivo"
        '
        'Tipo_Dispositivo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Tipo_Dispositivo.Appearance = Appearance1
        Me.Tipo_Dispositivo.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Dispositivo.BloquearEdicion = False
        Me.Tipo_Dispositivo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Dispositivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Dispositivo", True))
        Me.Tipo_Dispositivo.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Intuate / Digital Persona"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Nitgen Hamster II"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Intuate U.are.U 4500"
        Me.Tipo_Dispositivo.Items.Add(ValueListItem1)
        Me.Tipo_Dispositivo.Items.Add(ValueListItem2)
        Me.Tipo_Dispositivo.Items.Add(ValueListItem3)
        Me.Tipo_Dispositivo.ItemSpacingVertical = 5
        Me.Tipo_Dispositivo.Location = New System.Drawing.Point(36, 30)
        Me.Tipo_Dispositivo.Name = "Tipo_Dispositivo"
        Me.Tipo_Dispositivo.Size = New System.Drawing.Size(201, 66)
        Me.Tipo_Dispositivo.TabIndex = 3
        Me.Tipo_Dispositivo.TextIndentation = 2
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Huella"
        Me.ConfigBindingSource.DataSource = Me.FingerprintDataSet
        '
        'FingerprintDataSet
        '
        Me.FingerprintDataSet.DataSetName = "DsConfigHuella"
        Me.FingerprintDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Activar_Huella
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Activar_Huella.Appearance = Appearance3
        Me.Activar_Huella.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Huella.BitAsociado = 0
        Me.Activar_Huella.BloquearEdicion = False
        Me.Activar_Huella.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar_Huella", True))
        Me.Activar_Huella.Location = New System.Drawing.Point(45, 51)
        Me.Activar_Huella.Name = "Activar_Huella"
        Me.Activar_Huella.Size = New System.Drawing.Size(200, 20)
        Me.Activar_Huella.TabIndex = 1
        Me.Activar_Huella.Text = "Activar Huella Digital"
        '
        'TabControl
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance4
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance6
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(21, 58)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(682, 276)
        Me.TabControl.TabIndex = 30
        Ultratab1.TabPage = Me.UltraTabPageControl1
        Ultratab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {Ultratab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(678, 250)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1200, 57)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(71, 22)
        Me.Codigo.TabIndex = 32
        Me.Codigo.Value = Nothing
        '
        'FormConfigHuella
        '
        Me.ClientSize = New System.Drawing.Size(722, 364)
        Me.Name = "FormConfigHuella"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.FingerprintPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Tipo_Dispositivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FingerprintDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Tipo_Dispositivo As CapaUtil.TellaNoEditorOption
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FingerprintDataSet As CapaDatos.DsConfigHuella
    Friend WithEvents Activar_Huella As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TestDeviceButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FingerprintPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
