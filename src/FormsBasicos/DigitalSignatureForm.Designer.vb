<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DigitalSignatureForm
	Inherits CapaUtil.zFormBase

	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RazonSignatura = New CapaUtil.TellaNoEditorTexto()
        Me.SignatureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SignatureDataSet = New CapaDatos.DsSignaturaDigital()
        Me.LabelRazonSignatura = New System.Windows.Forms.Label()
        Me.Contacto = New CapaUtil.TellaNoEditorTexto()
        Me.LabelContacto = New System.Windows.Forms.Label()
        Me.LocationEditor = New CapaUtil.TellaNoEditorTexto()
        Me.LabelUbicacion = New System.Windows.Forms.Label()
        Me.NombreSignatura = New CapaUtil.TellaNoEditorTexto()
        Me.SignerNameLabel = New System.Windows.Forms.Label()
        Me.AssignCertificateButton = New System.Windows.Forms.Button()
        Me.CertificateLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LabelIDCertificado = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.LabelDescripcion = New System.Windows.Forms.Label()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.VisualizeCertificateButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RazonSignatura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignatureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignatureDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contacto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NombreSignatura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(724, 384)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(706, 285)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.RazonSignatura)
        Me.GroupBox2.Controls.Add(Me.LabelRazonSignatura)
        Me.GroupBox2.Controls.Add(Me.Contacto)
        Me.GroupBox2.Controls.Add(Me.LabelContacto)
        Me.GroupBox2.Controls.Add(Me.LocationEditor)
        Me.GroupBox2.Controls.Add(Me.LabelUbicacion)
        Me.GroupBox2.Controls.Add(Me.NombreSignatura)
        Me.GroupBox2.Controls.Add(Me.SignerNameLabel)
        Me.GroupBox2.Controls.Add(Me.AssignCertificateButton)
        Me.GroupBox2.Controls.Add(Me.CertificateLabel)
        Me.GroupBox2.Controls.Add(Me.LabelIDCertificado)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.CodigoLabel)
        Me.GroupBox2.Controls.Add(Me.LabelDescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(691, 278)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'RazonSignatura
        '
        Me.RazonSignatura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SignatureBindingSource, "RazonSignatura", True))
        Me.RazonSignatura.Location = New System.Drawing.Point(179, 225)
        Me.RazonSignatura.Name = "RazonSignatura"
        Me.RazonSignatura.Size = New System.Drawing.Size(472, 22)
        Me.RazonSignatura.TabIndex = 437
        '
        'SignatureBindingSource
        '
        Me.SignatureBindingSource.DataMember = "SignaturaDigital"
        Me.SignatureBindingSource.DataSource = Me.SignatureDataSet
        '
        'SignatureDataSet
        '
        Me.SignatureDataSet.DataSetName = "DsSignaturaDigital"
        Me.SignatureDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelRazonSignatura
        '
        Me.LabelRazonSignatura.AutoSize = True
        Me.LabelRazonSignatura.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRazonSignatura.Location = New System.Drawing.Point(34, 228)
        Me.LabelRazonSignatura.Name = "LabelRazonSignatura"
        Me.LabelRazonSignatura.Size = New System.Drawing.Size(42, 15)
        Me.LabelRazonSignatura.TabIndex = 436
        Me.LabelRazonSignatura.Text = "Razón"
        '
        'Contacto
        '
        Me.Contacto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SignatureBindingSource, "Contacto", True))
        Me.Contacto.Location = New System.Drawing.Point(179, 193)
        Me.Contacto.Name = "Contacto"
        Me.Contacto.Size = New System.Drawing.Size(472, 22)
        Me.Contacto.TabIndex = 435
        '
        'LabelContacto
        '
        Me.LabelContacto.AutoSize = True
        Me.LabelContacto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelContacto.Location = New System.Drawing.Point(34, 196)
        Me.LabelContacto.Name = "LabelContacto"
        Me.LabelContacto.Size = New System.Drawing.Size(58, 15)
        Me.LabelContacto.TabIndex = 434
        Me.LabelContacto.Text = "Contacto"
        '
        'LocationEditor
        '
        Me.LocationEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SignatureBindingSource, "Ubicación", True))
        Me.LocationEditor.Location = New System.Drawing.Point(179, 161)
        Me.LocationEditor.Name = "Ubicacion"
        Me.LocationEditor.Size = New System.Drawing.Size(472, 22)
        Me.LocationEditor.TabIndex = 433
        '
        'LabelUbicacion
        '
        Me.LabelUbicacion.AutoSize = True
        Me.LabelUbicacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUbicacion.Location = New System.Drawing.Point(34, 164)
        Me.LabelUbicacion.Name = "LabelUbicacion"
        Me.LabelUbicacion.Size = New System.Drawing.Size(63, 15)
        Me.LabelUbicacion.TabIndex = 432
        Me.LabelUbicacion.Text = "Ubicación"
        '
        'NombreSignatura
        '
        Me.NombreSignatura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SignatureBindingSource, "NombreSignatura", True))
        Me.NombreSignatura.Location = New System.Drawing.Point(179, 129)
        Me.NombreSignatura.Name = "NombreSignatura"
        Me.NombreSignatura.Size = New System.Drawing.Size(472, 22)
        Me.NombreSignatura.TabIndex = 431
        '
        'SignerNameLabel
        '
        Me.SignerNameLabel.AutoSize = True
        Me.SignerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignerNameLabel.Location = New System.Drawing.Point(34, 132)
        Me.SignerNameLabel.Name = "LabelNombreSignatura"
        Me.SignerNameLabel.Size = New System.Drawing.Size(105, 15)
        Me.SignerNameLabel.TabIndex = 430
        Me.SignerNameLabel.Text = "Nombre Firmante"
        '
        'AssignCertificateButton
        '
        Me.AssignCertificateButton.Location = New System.Drawing.Point(532, 96)
        Me.AssignCertificateButton.Name = "ButtonAsignarCertificado"
        Me.AssignCertificateButton.Size = New System.Drawing.Size(119, 22)
        Me.AssignCertificateButton.TabIndex = 426
        Me.AssignCertificateButton.Text = "Asignar Certificado"
        Me.AssignCertificateButton.UseVisualStyleBackColor = True
        '
        'CertificateLabel
        '
        Me.CertificateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CertificateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CertificateLabel.Cfg01_ControlEnlace = Nothing
        Me.CertificateLabel.cfg02_TablaLectura = Nothing
        Me.CertificateLabel.cfg03_ColumnaLectura = Nothing
        Me.CertificateLabel.cfg04_ColumnaMostrar = Nothing
        Me.CertificateLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SignatureBindingSource, "IdCertificado", True))
        Me.CertificateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertificateLabel.Location = New System.Drawing.Point(179, 98)
        Me.CertificateLabel.Name = "IDCertificadoLabelAsociado"
        Me.CertificateLabel.Size = New System.Drawing.Size(347, 21)
        Me.CertificateLabel.TabIndex = 425
        Me.CertificateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CertificateLabel.UseMnemonic = False
        '
        'LabelIDCertificado
        '
        Me.LabelIDCertificado.AutoSize = True
        Me.LabelIDCertificado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIDCertificado.Location = New System.Drawing.Point(34, 100)
        Me.LabelIDCertificado.Name = "LabelIDCertificado"
        Me.LabelIDCertificado.Size = New System.Drawing.Size(83, 15)
        Me.LabelIDCertificado.TabIndex = 82
        Me.LabelIDCertificado.Text = "ID Certificado"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SignatureBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(179, 65)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(472, 22)
        Me.Descripcion.TabIndex = 81
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SignatureBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(179, 32)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(241, 32)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 78
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(34, 36)
        Me.CodigoLabel.Name = "LabelCodigo"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 75
        Me.CodigoLabel.Text = "Código"
        '
        'LabelDescripcion
        '
        Me.LabelDescripcion.AutoSize = True
        Me.LabelDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescripcion.Location = New System.Drawing.Point(34, 68)
        Me.LabelDescripcion.Name = "LabelDescripcion"
        Me.LabelDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LabelDescripcion.TabIndex = 77
        Me.LabelDescripcion.Text = "Descripción"
        '
        'TabControl
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance7
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.Appearance = Appearance8
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.ClientAreaAppearance = Appearance13
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(7, 47)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(710, 311)
        Me.TabControl.TabIndex = 32
        UltraTab5.TabPage = Me.UltraTabPageControl1
        UltraTab5.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(706, 285)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualizeCertificateButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 359)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.BottomToolStrip.Size = New System.Drawing.Size(724, 25)
        Me.BottomToolStrip.TabIndex = 33
        '
        'VisualizeCertificateButton
        '
        Me.VisualizeCertificateButton.Image = My.Resources.Resources.ypx
        Me.VisualizeCertificateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VisualizeCertificateButton.Name = "ButtonVisualizarCertificado"
        Me.VisualizeCertificateButton.Size = New System.Drawing.Size(205, 22)
        Me.VisualizeCertificateButton.Text = "Visualizar Información Certificado"
        '
        'FormSignaturaDigital
        '
        Me.ClientSize = New System.Drawing.Size(724, 384)
        Me.Name = "FormSignaturaDigital"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RazonSignatura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignatureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignatureDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contacto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NombreSignatura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents LabelDescripcion As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelIDCertificado As System.Windows.Forms.Label
    Friend WithEvents SignatureDataSet As CapaDatos.DsSignaturaDigital
    Friend WithEvents SignatureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CertificateLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssignCertificateButton As System.Windows.Forms.Button
    Friend WithEvents Contacto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelContacto As System.Windows.Forms.Label
    Friend WithEvents LocationEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelUbicacion As System.Windows.Forms.Label
    Friend WithEvents NombreSignatura As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SignerNameLabel As System.Windows.Forms.Label
    Friend WithEvents RazonSignatura As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelRazonSignatura As System.Windows.Forms.Label
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents VisualizeCertificateButton As System.Windows.Forms.ToolStripButton
End Class
