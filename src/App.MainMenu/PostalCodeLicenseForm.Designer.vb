<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PostalCodeLicenseForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProvincesXmlPathTextBox = New System.Windows.Forms.TextBox()
        Me.EncryptionGroupBox = New System.Windows.Forms.GroupBox()
        Me.EncOutputBrowseButton = New System.Windows.Forms.Button()
        Me.OutputFolderLabel = New System.Windows.Forms.Label()
        Me.OutputFolderTextBox = New System.Windows.Forms.TextBox()
        Me.ProvincesXmlBrowseButton = New System.Windows.Forms.Button()
        Me.PopulationsXmlBrowseButton = New System.Windows.Forms.Button()
        Me.GeneratePopulationsEncButton = New System.Windows.Forms.Button()
        Me.PostalXmlFolderLabel = New System.Windows.Forms.Label()
        Me.PostalXmlFolderTextBox = New System.Windows.Forms.TextBox()
        Me.GenerateProvincesEncButton = New System.Windows.Forms.Button()
        Me.ProvincesXmlLabel = New System.Windows.Forms.Label()
        Me.FolderPickerDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.FileOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.ClearLogButton = New System.Windows.Forms.Button()
        Me.LogGroupBox = New System.Windows.Forms.GroupBox()
        Me.TestGroupBox = New System.Windows.Forms.GroupBox()
        Me.ReadPostalCodesEncButton = New System.Windows.Forms.Button()
        Me.GeneratePopulationsVellaLioButton = New System.Windows.Forms.Button()
        Me.EncryptionGroupBox.SuspendLayout()
        Me.LogGroupBox.SuspendLayout()
        Me.TestGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProvincesXmlPathTextBox
        '
        Me.ProvincesXmlPathTextBox.Location = New System.Drawing.Point(177, 31)
        Me.ProvincesXmlPathTextBox.Name = "TextBoxFicheroXmlProvincias"
        Me.ProvincesXmlPathTextBox.Size = New System.Drawing.Size(532, 20)
        Me.ProvincesXmlPathTextBox.TabIndex = 16
        Me.ProvincesXmlPathTextBox.Text = "D:\Mireto-Net-Documentacion\ProgramacionBDP-NET\Codigos Postales Lice\XML provincias\Provincias.xml"
        '
        'EncryptionGroupBox
        '
        Me.EncryptionGroupBox.Controls.Add(Me.GeneratePopulationsVellaLioButton)
        Me.EncryptionGroupBox.Controls.Add(Me.EncOutputBrowseButton)
        Me.EncryptionGroupBox.Controls.Add(Me.OutputFolderLabel)
        Me.EncryptionGroupBox.Controls.Add(Me.OutputFolderTextBox)
        Me.EncryptionGroupBox.Controls.Add(Me.ProvincesXmlBrowseButton)
        Me.EncryptionGroupBox.Controls.Add(Me.PopulationsXmlBrowseButton)
        Me.EncryptionGroupBox.Controls.Add(Me.GeneratePopulationsEncButton)
        Me.EncryptionGroupBox.Controls.Add(Me.PostalXmlFolderLabel)
        Me.EncryptionGroupBox.Controls.Add(Me.PostalXmlFolderTextBox)
        Me.EncryptionGroupBox.Controls.Add(Me.GenerateProvincesEncButton)
        Me.EncryptionGroupBox.Controls.Add(Me.ProvincesXmlLabel)
        Me.EncryptionGroupBox.Controls.Add(Me.ProvincesXmlPathTextBox)
        Me.EncryptionGroupBox.Location = New System.Drawing.Point(16, 32)
        Me.EncryptionGroupBox.Name = "GroupBoxENC"
        Me.EncryptionGroupBox.Size = New System.Drawing.Size(767, 159)
        Me.EncryptionGroupBox.TabIndex = 17
        Me.EncryptionGroupBox.TabStop = False
        Me.EncryptionGroupBox.Text = "Generar ficheros encriptados"
        '
        'EncOutputBrowseButton
        '
        Me.EncOutputBrowseButton.Location = New System.Drawing.Point(715, 82)
        Me.EncOutputBrowseButton.Name = "ButtonDialogEnc"
        Me.EncOutputBrowseButton.Size = New System.Drawing.Size(34, 23)
        Me.EncOutputBrowseButton.TabIndex = 26
        Me.EncOutputBrowseButton.Text = "..."
        Me.EncOutputBrowseButton.UseVisualStyleBackColor = True
        '
        'OutputFolderLabel
        '
        Me.OutputFolderLabel.AutoSize = True
        Me.OutputFolderLabel.Location = New System.Drawing.Point(17, 86)
        Me.OutputFolderLabel.Name = "Label3"
        Me.OutputFolderLabel.Size = New System.Drawing.Size(142, 13)
        Me.OutputFolderLabel.TabIndex = 25
        Me.OutputFolderLabel.Text = "Carperta salida ficheros ENC"
        '
        'OutputFolderTextBox
        '
        Me.OutputFolderTextBox.Location = New System.Drawing.Point(177, 83)
        Me.OutputFolderTextBox.Name = "TextBoxCarpetaEnc"
        Me.OutputFolderTextBox.Size = New System.Drawing.Size(532, 20)
        Me.OutputFolderTextBox.TabIndex = 24
        Me.OutputFolderTextBox.Text = "D:\Mireto-Net-Documentacion\ProgramacionBDP-NET\Codigos Postales Lice\Ficheros ENC"
        '
        'ProvincesXmlBrowseButton
        '
        Me.ProvincesXmlBrowseButton.Location = New System.Drawing.Point(715, 30)
        Me.ProvincesXmlBrowseButton.Name = "ButtonDialogXmlProvincias"
        Me.ProvincesXmlBrowseButton.Size = New System.Drawing.Size(34, 23)
        Me.ProvincesXmlBrowseButton.TabIndex = 23
        Me.ProvincesXmlBrowseButton.Text = "..."
        Me.ProvincesXmlBrowseButton.UseVisualStyleBackColor = True
        '
        'PopulationsXmlBrowseButton
        '
        Me.PopulationsXmlBrowseButton.Location = New System.Drawing.Point(715, 56)
        Me.PopulationsXmlBrowseButton.Name = "ButtonDialogXmlPoblaciones"
        Me.PopulationsXmlBrowseButton.Size = New System.Drawing.Size(34, 23)
        Me.PopulationsXmlBrowseButton.TabIndex = 22
        Me.PopulationsXmlBrowseButton.Text = "..."
        Me.PopulationsXmlBrowseButton.UseVisualStyleBackColor = True
        '
        'GeneratePopulationsEncButton
        '
        Me.GeneratePopulationsEncButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GeneratePopulationsEncButton.Location = New System.Drawing.Point(309, 120)
        Me.GeneratePopulationsEncButton.Name = "ButtonGenerarEncPoblaciones"
        Me.GeneratePopulationsEncButton.Size = New System.Drawing.Size(121, 23)
        Me.GeneratePopulationsEncButton.TabIndex = 21
        Me.GeneratePopulationsEncButton.Text = "Crear Poblaciones"
        Me.GeneratePopulationsEncButton.UseVisualStyleBackColor = True
        '
        'PostalXmlFolderLabel
        '
        Me.PostalXmlFolderLabel.AutoSize = True
        Me.PostalXmlFolderLabel.Location = New System.Drawing.Point(17, 60)
        Me.PostalXmlFolderLabel.Name = "Label2"
        Me.PostalXmlFolderLabel.Size = New System.Drawing.Size(154, 13)
        Me.PostalXmlFolderLabel.TabIndex = 20
        Me.PostalXmlFolderLabel.Text = "Carperta XML códigos postales"
        '
        'PostalXmlFolderTextBox
        '
        Me.PostalXmlFolderTextBox.Location = New System.Drawing.Point(177, 57)
        Me.PostalXmlFolderTextBox.Name = "TextBoxCarpetaXmlCodigosPostales"
        Me.PostalXmlFolderTextBox.Size = New System.Drawing.Size(532, 20)
        Me.PostalXmlFolderTextBox.TabIndex = 19
        Me.PostalXmlFolderTextBox.Text = "D:\Mireto-Net-Documentacion\ProgramacionBDP-NET\Codigos Postales Lice\XML poblaciones"
        '
        'GenerateProvincesEncButton
        '
        Me.GenerateProvincesEncButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GenerateProvincesEncButton.Location = New System.Drawing.Point(149, 120)
        Me.GenerateProvincesEncButton.Name = "ButtonGenerarEncProvincias"
        Me.GenerateProvincesEncButton.Size = New System.Drawing.Size(121, 23)
        Me.GenerateProvincesEncButton.TabIndex = 18
        Me.GenerateProvincesEncButton.Text = "Crear Provincias"
        Me.GenerateProvincesEncButton.UseVisualStyleBackColor = True
        '
        'ProvincesXmlLabel
        '
        Me.ProvincesXmlLabel.AutoSize = True
        Me.ProvincesXmlLabel.Location = New System.Drawing.Point(17, 34)
        Me.ProvincesXmlLabel.Name = "Label1"
        Me.ProvincesXmlLabel.Size = New System.Drawing.Size(118, 13)
        Me.ProvincesXmlLabel.TabIndex = 17
        Me.ProvincesXmlLabel.Text = "Fichero XML provincias"
        '
        'FileOpenDialog
        '
        Me.FileOpenDialog.FileName = "OpenFileDialog1"
        '
        'LogListBox
        '
        Me.LogListBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.Location = New System.Drawing.Point(15, 19)
        Me.LogListBox.Name = "ListBoxLog"
        Me.LogListBox.Size = New System.Drawing.Size(739, 251)
        Me.LogListBox.TabIndex = 18
        '
        'ClearLogButton
        '
        Me.ClearLogButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearLogButton.Location = New System.Drawing.Point(708, 272)
        Me.ClearLogButton.Name = "ButtonBorrarLog"
        Me.ClearLogButton.Size = New System.Drawing.Size(46, 23)
        Me.ClearLogButton.TabIndex = 27
        Me.ClearLogButton.Text = "Borrar"
        Me.ClearLogButton.UseVisualStyleBackColor = True
        '
        'LogGroupBox
        '
        Me.LogGroupBox.Controls.Add(Me.LogListBox)
        Me.LogGroupBox.Controls.Add(Me.ClearLogButton)
        Me.LogGroupBox.Location = New System.Drawing.Point(16, 197)
        Me.LogGroupBox.Name = "GroupBox1"
        Me.LogGroupBox.Size = New System.Drawing.Size(767, 307)
        Me.LogGroupBox.TabIndex = 28
        Me.LogGroupBox.TabStop = False
        Me.LogGroupBox.Text = "Log"
        '
        'TestGroupBox
        '
        Me.TestGroupBox.Controls.Add(Me.ReadPostalCodesEncButton)
        Me.TestGroupBox.Location = New System.Drawing.Point(16, 510)
        Me.TestGroupBox.Name = "GroupBox2"
        Me.TestGroupBox.Size = New System.Drawing.Size(188, 78)
        Me.TestGroupBox.TabIndex = 29
        Me.TestGroupBox.TabStop = False
        Me.TestGroupBox.Text = "Test"
        '
        'ReadPostalCodesEncButton
        '
        Me.ReadPostalCodesEncButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReadPostalCodesEncButton.Location = New System.Drawing.Point(26, 31)
        Me.ReadPostalCodesEncButton.Name = "ButtonCrearEncPoblaciones"
        Me.ReadPostalCodesEncButton.Size = New System.Drawing.Size(134, 23)
        Me.ReadPostalCodesEncButton.TabIndex = 19
        Me.ReadPostalCodesEncButton.Text = "Leer CP ENC"
        Me.ReadPostalCodesEncButton.UseVisualStyleBackColor = True
        '
        'GeneratePopulationsVellaLioButton
        '
        Me.GeneratePopulationsVellaLioButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GeneratePopulationsVellaLioButton.Location = New System.Drawing.Point(469, 120)
        Me.GeneratePopulationsVellaLioButton.Name = "ButtonGenerarEncPoblacionesOne"
        Me.GeneratePopulationsVellaLioButton.Size = New System.Drawing.Size(149, 23)
        Me.GeneratePopulationsVellaLioButton.TabIndex = 27
        Me.GeneratePopulationsVellaLioButton.Text = "Crear Poblaciones VellaLio"
        Me.GeneratePopulationsVellaLioButton.UseVisualStyleBackColor = True
        '
        'PostalCodeLicenseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(798, 600)
        Me.Controls.Add(Me.TestGroupBox)
        Me.Controls.Add(Me.LogGroupBox)
        Me.Controls.Add(Me.EncryptionGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormCodigosPostalesLice"
        Me.Text = "Códigos Postales Licencias"
        Me.EncryptionGroupBox.ResumeLayout(False)
        Me.EncryptionGroupBox.PerformLayout()
        Me.LogGroupBox.ResumeLayout(False)
        Me.TestGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProvincesXmlPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EncryptionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ProvincesXmlLabel As System.Windows.Forms.Label
    Friend WithEvents PostalXmlFolderLabel As System.Windows.Forms.Label
    Friend WithEvents PostalXmlFolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenerateProvincesEncButton As System.Windows.Forms.Button
    Friend WithEvents GeneratePopulationsEncButton As System.Windows.Forms.Button
    Friend WithEvents FolderPickerDialog As FolderBrowserDialog
    Friend WithEvents ProvincesXmlBrowseButton As System.Windows.Forms.Button
    Friend WithEvents PopulationsXmlBrowseButton As System.Windows.Forms.Button
    Friend WithEvents FileOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents EncOutputBrowseButton As System.Windows.Forms.Button
    Friend WithEvents OutputFolderLabel As System.Windows.Forms.Label
    Friend WithEvents OutputFolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogListBox As System.Windows.Forms.ListBox
    Friend WithEvents ClearLogButton As System.Windows.Forms.Button
    Friend WithEvents LogGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TestGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ReadPostalCodesEncButton As Button
    Friend WithEvents GeneratePopulationsVellaLioButton As Button
End Class
