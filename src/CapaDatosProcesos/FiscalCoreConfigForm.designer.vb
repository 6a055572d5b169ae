<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FiscalCoreConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateTimeEditor_FilterDefinition1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.LblInfoFechas = New System.Windows.Forms.Label()
        Me.SellerIdEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SellerConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiscalCoreDataSet = New CapaDatos.DsControlFiscalCore()
        Me.ConfigGroupBox = New System.Windows.Forms.GroupBox()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.NoVerifactuPanel = New System.Windows.Forms.Panel()
        Me.TransitionYearLabel = New System.Windows.Forms.Label()
        Me.TransitionYearCheck = New CapaUtil.TellaNoEditorCheck()
        Me.NoVerifactuNoteLabel = New System.Windows.Forms.Label()
        Me.NoVerifactuCheck = New CapaUtil.TellaNoEditorCheck()
        Me.btnCertificados = New CapaUtil.TellaNoBotonMto()
        Me.NifLabel = New System.Windows.Forms.Label()
        Me.SellerSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.VatRegimeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.ZoneCombo = New CapaUtil.TellaNoEditorCombo()
        Me.LegalTypeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.CertificateSerialLabel = New System.Windows.Forms.Label()
        Me.Surname2Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Surname1Editor = New CapaUtil.TellaNoEditorTexto()
        Me.NameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.TestModeCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ActiveCheck = New CapaUtil.TellaNoEditorCheck()
        Me.NifEditor = New CapaUtil.TellaNoEditorTexto()
        Me.CertificateDescriptionLabel = New System.Windows.Forms.Label()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SellerIdEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SellerConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigGroupBox.SuspendLayout()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NoVerifactuPanel.SuspendLayout()
        CType(Me.VatRegimeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoneCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LegalTypeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surname2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surname1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.ConfigGroupBox)
        Me.PanelPpal.Size = New System.Drawing.Size(718, 539)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConfigGroupBox, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(11, 305)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(24, 15)
        Label3.TabIndex = 96
        Label3.Text = "NIF"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(11, 330)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(127, 15)
        Label4.TabIndex = 100
        Label4.Text = "Nombre/Razón social"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(11, 356)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(62, 15)
        Label5.TabIndex = 102
        Label5.Text = "Apellido 1"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(11, 383)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(62, 15)
        Label6.TabIndex = 104
        Label6.Text = "Apellido 2"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(11, 212)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(69, 15)
        Label8.TabIndex = 106
        Label8.Text = "Certificado"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(11, 410)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(35, 15)
        Label7.TabIndex = 113
        Label7.Text = "Zona"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(11, 436)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(78, 15)
        Label9.TabIndex = 115
        Label9.Text = "Régimen IVA"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(11, 19)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(46, 15)
        Label10.TabIndex = 119
        Label10.Text = "Código"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(214, 153)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(91, 15)
        Label2.TabIndex = 414
        Label2.Text = "Fecha de inicio"
        '
        'LblInfoFechas
        '
        Me.LblInfoFechas.ForeColor = System.Drawing.Color.Maroon
        Me.LblInfoFechas.Location = New System.Drawing.Point(215, 171)
        Me.LblInfoFechas.Name = "LblInfoFechas"
        Me.LblInfoFechas.Size = New System.Drawing.Size(455, 34)
        Me.LblInfoFechas.TabIndex = 415
        Me.LblInfoFechas.Text = "La fecha límite..."
        Me.LblInfoFechas.Visible = False
        '
        'SellerIdEditor
        '
        Me.SellerIdEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SellerConfigBindingSource, "ID", True))
        Me.SellerIdEditor.Location = New System.Drawing.Point(149, 18)
        Me.SellerIdEditor.Name = "Codigo"
        Me.SellerIdEditor.Size = New System.Drawing.Size(100, 22)
        Me.SellerIdEditor.TabIndex = 83
        Me.SellerIdEditor.Value = Nothing
        '
        'SellerConfigBindingSource
        '
        Me.SellerConfigBindingSource.DataMember = "CFCoreSellerConfig"
        Me.SellerConfigBindingSource.DataSource = Me.FiscalCoreDataSet
        '
        'FiscalCoreDataSet
        '
        Me.FiscalCoreDataSet.DataSetName = "DsControlFiscalCore"
        Me.FiscalCoreDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConfigGroupBox
        '
        Me.ConfigGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConfigGroupBox.Controls.Add(Me.LblInfoFechas)
        Me.ConfigGroupBox.Controls.Add(Label2)
        Me.ConfigGroupBox.Controls.Add(Me.StartDateEditor)
        Me.ConfigGroupBox.Controls.Add(Me.NoVerifactuPanel)
        Me.ConfigGroupBox.Controls.Add(Me.btnCertificados)
        Me.ConfigGroupBox.Controls.Add(Me.NifLabel)
        Me.ConfigGroupBox.Controls.Add(Label10)
        Me.ConfigGroupBox.Controls.Add(Me.SellerSearchButton)
        Me.ConfigGroupBox.Controls.Add(Label9)
        Me.ConfigGroupBox.Controls.Add(Me.VatRegimeCombo)
        Me.ConfigGroupBox.Controls.Add(Label7)
        Me.ConfigGroupBox.Controls.Add(Me.ZoneCombo)
        Me.ConfigGroupBox.Controls.Add(Me.LegalTypeCombo)
        Me.ConfigGroupBox.Controls.Add(Label8)
        Me.ConfigGroupBox.Controls.Add(Me.CertificateSerialLabel)
        Me.ConfigGroupBox.Controls.Add(Label6)
        Me.ConfigGroupBox.Controls.Add(Me.Surname2Editor)
        Me.ConfigGroupBox.Controls.Add(Label5)
        Me.ConfigGroupBox.Controls.Add(Me.Surname1Editor)
        Me.ConfigGroupBox.Controls.Add(Label4)
        Me.ConfigGroupBox.Controls.Add(Me.NameEditor)
        Me.ConfigGroupBox.Controls.Add(Me.TestModeCheck)
        Me.ConfigGroupBox.Controls.Add(Me.ActiveCheck)
        Me.ConfigGroupBox.Controls.Add(Label3)
        Me.ConfigGroupBox.Controls.Add(Me.NifEditor)
        Me.ConfigGroupBox.Controls.Add(Me.SellerIdEditor)
        Me.ConfigGroupBox.Controls.Add(Me.CertificateDescriptionLabel)
        Me.ConfigGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigGroupBox.Location = New System.Drawing.Point(17, 44)
        Me.ConfigGroupBox.Name = "GroupBox1"
        Me.ConfigGroupBox.Padding = New System.Windows.Forms.Padding(0)
        Me.ConfigGroupBox.Size = New System.Drawing.Size(685, 469)
        Me.ConfigGroupBox.TabIndex = 47
        Me.ConfigGroupBox.TabStop = False
        '
        'StartDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance1
        Me.StartDateEditor.DataFilter = DateTimeEditor_FilterDefinition1
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(333, 149)
        Me.StartDateEditor.Name = "zFechaInicio"
        Me.StartDateEditor.Size = New System.Drawing.Size(98, 22)
        Me.StartDateEditor.TabIndex = 413
        '
        'NoVerifactuPanel
        '
        Me.NoVerifactuPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoVerifactuPanel.Controls.Add(Me.TransitionYearLabel)
        Me.NoVerifactuPanel.Controls.Add(Me.TransitionYearCheck)
        Me.NoVerifactuPanel.Controls.Add(Me.NoVerifactuNoteLabel)
        Me.NoVerifactuPanel.Controls.Add(Me.NoVerifactuCheck)
        Me.NoVerifactuPanel.Location = New System.Drawing.Point(15, 48)
        Me.NoVerifactuPanel.Name = "Panel1"
        Me.NoVerifactuPanel.Size = New System.Drawing.Size(662, 98)
        Me.NoVerifactuPanel.TabIndex = 124
        '
        'TransitionYearLabel
        '
        Me.TransitionYearLabel.BackColor = System.Drawing.Color.Moccasin
        Me.TransitionYearLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransitionYearLabel.Location = New System.Drawing.Point(296, 22)
        Me.TransitionYearLabel.Name = "zTransicionNoVerifactuAnyo"
        Me.TransitionYearLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TransitionYearLabel.Size = New System.Drawing.Size(73, 22)
        Me.TransitionYearLabel.TabIndex = 126
        Me.TransitionYearLabel.Text = "2026"
        Me.TransitionYearLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransitionYearCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TransitionYearCheck.Appearance = Appearance2
        Me.TransitionYearCheck.BackColor = System.Drawing.Color.Transparent
        Me.TransitionYearCheck.BitAsociado = 0
        Me.TransitionYearCheck.BloquearEdicion = False
        Me.TransitionYearCheck.Location = New System.Drawing.Point(7, 23)
        Me.TransitionYearCheck.Name = "zTransicionNoVerifactu"
        Me.TransitionYearCheck.Size = New System.Drawing.Size(291, 20)
        Me.TransitionYearCheck.TabIndex = 125
        Me.TransitionYearCheck.Text = "Activar NO VERIFACTU a partir del año: "
        '
        'NoVerifactuNoteLabel
        '
        Me.NoVerifactuNoteLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NoVerifactuNoteLabel.ForeColor = System.Drawing.Color.Maroon
        Me.NoVerifactuNoteLabel.Location = New System.Drawing.Point(0, 58)
        Me.NoVerifactuNoteLabel.Name = "Label1"
        Me.NoVerifactuNoteLabel.Padding = New System.Windows.Forms.Padding(5, 0, 5, 3)
        Me.NoVerifactuNoteLabel.Size = New System.Drawing.Size(660, 38)
        Me.NoVerifactuNoteLabel.TabIndex = 124
        Me.NoVerifactuNoteLabel.Text = "Opción NO RECOMENDABLE. El obligado tributario es responsable de la conservación d" &
    "e los datos y de la integridad de los registros de facturación ante programas ex" &
    "ternos. "
        '
        'NoVerifactuCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.NoVerifactuCheck.Appearance = Appearance3
        Me.NoVerifactuCheck.BackColor = System.Drawing.Color.Transparent
        Me.NoVerifactuCheck.BitAsociado = 0
        Me.NoVerifactuCheck.BloquearEdicion = False
        Me.NoVerifactuCheck.Location = New System.Drawing.Point(7, 2)
        Me.NoVerifactuCheck.Name = "zNoVerifactu"
        Me.NoVerifactuCheck.Size = New System.Drawing.Size(568, 20)
        Me.NoVerifactuCheck.TabIndex = 123
        Me.NoVerifactuCheck.Text = "Activar NO VERIFACTU (envío por requerimiento de la AEAT)"
        '
        'btnCertificados
        '
        Me.btnCertificados.CausesValidation = False
        Me.btnCertificados.Cfg01_ControlEnlace = Nothing
        Me.btnCertificados.Cfg02_FormMto = Nothing
        Me.btnCertificados.Location = New System.Drawing.Point(548, 207)
        Me.btnCertificados.Name = "btnCertificados"
        Me.btnCertificados.Size = New System.Drawing.Size(77, 26)
        Me.btnCertificados.TabIndex = 116
        Me.btnCertificados.TabStop = False
        Me.btnCertificados.Text = ". . ."
        Me.btnCertificados.UseVisualStyleBackColor = True
        '
        'NifLabel
        '
        Me.NifLabel.BackColor = System.Drawing.Color.Moccasin
        Me.NifLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NifLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SellerConfigBindingSource, "SellerNIF", True))
        Me.NifLabel.Location = New System.Drawing.Point(300, 19)
        Me.NifLabel.Name = "lblNIF"
        Me.NifLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.NifLabel.Size = New System.Drawing.Size(115, 22)
        Me.NifLabel.TabIndex = 122
        Me.NifLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SellerSearchButton
        '
        Me.SellerSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SellerSearchButton.CausesValidation = False
        Me.SellerSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SellerSearchButton.Cfg02_TablaSQL = Nothing
        Me.SellerSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SellerSearchButton.Cfg04_WhereSQL = ""
        Me.SellerSearchButton.Cfg05_OrderBySQL = ""
        Me.SellerSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SellerSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SellerSearchButton.Location = New System.Drawing.Point(255, 18)
        Me.SellerSearchButton.Name = "CodigoBuscar"
        Me.SellerSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.SellerSearchButton.TabIndex = 118
        Me.SellerSearchButton.TabStop = False
        Me.SellerSearchButton.Text = "..."
        Me.SellerSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SellerSearchButton.UseVisualStyleBackColor = False
        '
        'VatRegimeCombo
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.VatRegimeCombo.Appearance = Appearance4
        Me.VatRegimeCombo.BackColor = System.Drawing.Color.White
        Me.VatRegimeCombo.Location = New System.Drawing.Point(149, 435)
        Me.VatRegimeCombo.Name = "zRegimenIVA"
        Me.VatRegimeCombo.Size = New System.Drawing.Size(312, 22)
        Me.VatRegimeCombo.TabIndex = 114
        '
        'ZoneCombo
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.ZoneCombo.Appearance = Appearance5
        Me.ZoneCombo.BackColor = System.Drawing.Color.White
        Me.ZoneCombo.Location = New System.Drawing.Point(149, 409)
        Me.ZoneCombo.Name = "zZona"
        Me.ZoneCombo.Size = New System.Drawing.Size(312, 22)
        Me.ZoneCombo.TabIndex = 112
        '
        'LegalTypeCombo
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.LegalTypeCombo.Appearance = Appearance6
        Me.LegalTypeCombo.BackColor = System.Drawing.Color.White
        Me.LegalTypeCombo.Location = New System.Drawing.Point(274, 304)
        Me.LegalTypeCombo.Name = "zTipoLegal"
        Me.LegalTypeCombo.Size = New System.Drawing.Size(186, 22)
        Me.LegalTypeCombo.TabIndex = 109
        '
        'CertificateSerialLabel
        '
        Me.CertificateSerialLabel.BackColor = System.Drawing.Color.Moccasin
        Me.CertificateSerialLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CertificateSerialLabel.Location = New System.Drawing.Point(149, 210)
        Me.CertificateSerialLabel.Name = "zSerialCertificado"
        Me.CertificateSerialLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CertificateSerialLabel.Size = New System.Drawing.Size(385, 22)
        Me.CertificateSerialLabel.TabIndex = 105
        Me.CertificateSerialLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Surname2Editor
        '
        Me.Surname2Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Surname2Editor.Location = New System.Drawing.Point(149, 383)
        Me.Surname2Editor.Name = "zApellido2"
        Me.Surname2Editor.Size = New System.Drawing.Size(209, 22)
        Me.Surname2Editor.TabIndex = 103
        '
        'Surname1Editor
        '
        Me.Surname1Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Surname1Editor.Location = New System.Drawing.Point(149, 356)
        Me.Surname1Editor.Name = "zApellido1"
        Me.Surname1Editor.Size = New System.Drawing.Size(209, 22)
        Me.Surname1Editor.TabIndex = 101
        '
        'NameEditor
        '
        Me.NameEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NameEditor.Location = New System.Drawing.Point(149, 330)
        Me.NameEditor.Name = "zNombre"
        Me.NameEditor.Size = New System.Drawing.Size(313, 22)
        Me.NameEditor.TabIndex = 99
        '
        'TestModeCheck
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TestModeCheck.Appearance = Appearance7
        Me.TestModeCheck.BackColor = System.Drawing.Color.Transparent
        Me.TestModeCheck.BitAsociado = 0
        Me.TestModeCheck.BloquearEdicion = False
        Me.TestModeCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TestModeCheck.Location = New System.Drawing.Point(14, 174)
        Me.TestModeCheck.Name = "zModoTest"
        Me.TestModeCheck.Size = New System.Drawing.Size(148, 20)
        Me.TestModeCheck.TabIndex = 98
        Me.TestModeCheck.Text = "Modo test"
        '
        'ActiveCheck
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ActiveCheck.Appearance = Appearance8
        Me.ActiveCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActiveCheck.BitAsociado = 0
        Me.ActiveCheck.BloquearEdicion = False
        Me.ActiveCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActiveCheck.Location = New System.Drawing.Point(14, 152)
        Me.ActiveCheck.Name = "zControlFiscalActivo"
        Me.ActiveCheck.Size = New System.Drawing.Size(148, 20)
        Me.ActiveCheck.TabIndex = 97
        Me.ActiveCheck.Text = "Activo"
        '
        'NifEditor
        '
        Me.NifEditor.Location = New System.Drawing.Point(149, 304)
        Me.NifEditor.Name = "zNIF"
        Me.NifEditor.Size = New System.Drawing.Size(115, 22)
        Me.NifEditor.TabIndex = 95
        '
        'CertificateDescriptionLabel
        '
        Me.CertificateDescriptionLabel.BackColor = System.Drawing.Color.Moccasin
        Me.CertificateDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CertificateDescriptionLabel.Location = New System.Drawing.Point(149, 237)
        Me.CertificateDescriptionLabel.Name = "zDescripcionCertificado"
        Me.CertificateDescriptionLabel.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.CertificateDescriptionLabel.Size = New System.Drawing.Size(475, 61)
        Me.CertificateDescriptionLabel.TabIndex = 117
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 514)
        Me.BottomToolStrip.Name = "TellaNoToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.BottomToolStrip.Size = New System.Drawing.Size(718, 25)
        Me.BottomToolStrip.TabIndex = 38
        Me.BottomToolStrip.Text = "TellaNoToolStrip1"
        '
        'FiscalCoreConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(718, 539)
        Me.Name = "FormFiscalCoreConfig"
        Me.Text = "XXX"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.SellerIdEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SellerConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigGroupBox.ResumeLayout(False)
        Me.ConfigGroupBox.PerformLayout()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NoVerifactuPanel.ResumeLayout(False)
        CType(Me.VatRegimeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoneCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LegalTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surname2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surname1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ConfigGroupBox As GroupBox
    Friend WithEvents SellerIdEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents FiscalCoreDataSet As CapaDatos.DsControlFiscalCore
    Friend WithEvents SellerConfigBindingSource As BindingSource
    Friend WithEvents NifEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Surname2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Surname1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TestModeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CertificateSerialLabel As Label
    Friend WithEvents LegalTypeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents VatRegimeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ZoneCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents btnCertificados As CapaUtil.TellaNoBotonMto
    Friend WithEvents CertificateDescriptionLabel As Label
    Friend WithEvents SellerSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents NifLabel As Label
    Friend WithEvents NoVerifactuCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents NoVerifactuPanel As Panel
    Friend WithEvents NoVerifactuNoteLabel As Label
    Friend WithEvents TransitionYearCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TransitionYearLabel As Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents LblInfoFechas As Label
End Class
