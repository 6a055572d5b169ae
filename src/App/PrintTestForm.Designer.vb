<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintTestForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ConfiguratorButton = New CapaUtil.TellaNoBotonClick()
        Me.PrinterDialog = New System.Windows.Forms.PrintDialog()
        Me.SetPrinterButton = New CapaUtil.TellaNoBotonClick()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ExtractDesignsButton = New CapaUtil.TellaNoBotonClick()
        Me.ExceptionButton = New CapaUtil.TellaNoBotonClick()
        Me.SepaImportButton = New CapaUtil.TellaNoBotonClick()
        Me.LowerFooterButton = New CapaUtil.TellaNoBotonClick()
        Me.MultiRtfPrintButton = New CapaUtil.TellaNoBotonClick()
        Me.ExportFullConfigButton = New CapaUtil.TellaNoBotonClick()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.ClearLogButton = New CapaUtil.TellaNoBotonClick()
        Me.EncryptInputTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EncryptedOutputTextBox = New System.Windows.Forms.TextBox()
        Me.EncryptButton = New CapaUtil.TellaNoBotonClick()
        Me.DecryptButton = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GoToUrlButton = New System.Windows.Forms.Button()
        Me.TransactionStatusButton = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TransactionUrlTextBox = New System.Windows.Forms.TextBox()
        Me.TransactionIdTextBox = New System.Windows.Forms.TextBox()
        Me.PayByLinkButton = New System.Windows.Forms.Button()
        Me.StatusBar.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConfiguratorButton
        '
        Me.ConfiguratorButton.CausesValidation = False
        Me.ConfiguratorButton.Location = New System.Drawing.Point(8, 10)
        Me.ConfiguratorButton.Name = "ButtonConfigurador"
        Me.ConfiguratorButton.Size = New System.Drawing.Size(169, 58)
        Me.ConfiguratorButton.TabIndex = 6
        Me.ConfiguratorButton.TabStop = False
        Me.ConfiguratorButton.Text = "CONFIGURADOR DE DISEÑOS"
        Me.ConfiguratorButton.UseVisualStyleBackColor = True
        '
        'PrinterDialog
        '
        Me.PrinterDialog.UseEXDialog = True
        '
        'SetPrinterButton
        '
        Me.SetPrinterButton.CausesValidation = False
        Me.SetPrinterButton.Location = New System.Drawing.Point(183, 10)
        Me.SetPrinterButton.Name = "Button9"
        Me.SetPrinterButton.Size = New System.Drawing.Size(169, 58)
        Me.SetPrinterButton.TabIndex = 16
        Me.SetPrinterButton.TabStop = False
        Me.SetPrinterButton.Text = "Establecer Impresora"
        Me.SetPrinterButton.UseVisualStyleBackColor = True
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 605)
        Me.StatusBar.Name = "StatusStrip1"
        Me.StatusBar.Size = New System.Drawing.Size(1098, 22)
        Me.StatusBar.TabIndex = 19
        Me.StatusBar.Text = "StatusStrip1"
        '
        'StatusLabel
        '
        Me.StatusLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.StatusLabel.Name = "ToolStripEstadoPercha"
        Me.StatusLabel.Size = New System.Drawing.Size(32, 17)
        Me.StatusLabel.Text = "Hola"
        '
        'ExtractDesignsButton
        '
        Me.ExtractDesignsButton.CausesValidation = False
        Me.ExtractDesignsButton.Location = New System.Drawing.Point(12, 74)
        Me.ExtractDesignsButton.Name = "ButtonConversor"
        Me.ExtractDesignsButton.Size = New System.Drawing.Size(165, 58)
        Me.ExtractDesignsButton.TabIndex = 20
        Me.ExtractDesignsButton.TabStop = False
        Me.ExtractDesignsButton.Text = "Extraer Disenyos"
        Me.ExtractDesignsButton.UseVisualStyleBackColor = True
        '
        'ExceptionButton
        '
        Me.ExceptionButton.CausesValidation = False
        Me.ExceptionButton.Location = New System.Drawing.Point(8, 138)
        Me.ExceptionButton.Name = "ButtonExcepcion"
        Me.ExceptionButton.Size = New System.Drawing.Size(169, 58)
        Me.ExceptionButton.TabIndex = 21
        Me.ExceptionButton.TabStop = False
        Me.ExceptionButton.Text = "EXCEPCIÓN!!!"
        Me.ExceptionButton.UseVisualStyleBackColor = True
        '
        'SepaImportButton
        '
        Me.SepaImportButton.CausesValidation = False
        Me.SepaImportButton.Location = New System.Drawing.Point(8, 202)
        Me.SepaImportButton.Name = "ButtonImportarFicheroSEPA"
        Me.SepaImportButton.Size = New System.Drawing.Size(169, 58)
        Me.SepaImportButton.TabIndex = 23
        Me.SepaImportButton.TabStop = False
        Me.SepaImportButton.Text = "Transformar clientes  A SEPA"
        Me.SepaImportButton.UseVisualStyleBackColor = True
        '
        'LowerFooterButton
        '
        Me.LowerFooterButton.CausesValidation = False
        Me.LowerFooterButton.Location = New System.Drawing.Point(183, 202)
        Me.LowerFooterButton.Name = "Button2"
        Me.LowerFooterButton.Size = New System.Drawing.Size(169, 58)
        Me.LowerFooterButton.TabIndex = 24
        Me.LowerFooterButton.TabStop = False
        Me.LowerFooterButton.Text = "BAJAR ELEMENTOS PIE"
        Me.LowerFooterButton.UseVisualStyleBackColor = True
        '
        'MultiRtfPrintButton
        '
        Me.MultiRtfPrintButton.CausesValidation = False
        Me.MultiRtfPrintButton.Location = New System.Drawing.Point(183, 138)
        Me.MultiRtfPrintButton.Name = "Button1"
        Me.MultiRtfPrintButton.Size = New System.Drawing.Size(169, 58)
        Me.MultiRtfPrintButton.TabIndex = 25
        Me.MultiRtfPrintButton.TabStop = False
        Me.MultiRtfPrintButton.Text = "Impresion multiple rtf"
        Me.MultiRtfPrintButton.UseVisualStyleBackColor = True
        '
        'ExportFullConfigButton
        '
        Me.ExportFullConfigButton.CausesValidation = False
        Me.ExportFullConfigButton.Location = New System.Drawing.Point(183, 74)
        Me.ExportFullConfigButton.Name = "TellaNoSincroventas"
        Me.ExportFullConfigButton.Size = New System.Drawing.Size(169, 58)
        Me.ExportFullConfigButton.TabIndex = 26
        Me.ExportFullConfigButton.TabStop = False
        Me.ExportFullConfigButton.Text = "Export Config Completa"
        Me.ExportFullConfigButton.UseVisualStyleBackColor = True
        '
        'LogListBox
        '
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.Location = New System.Drawing.Point(385, 12)
        Me.LogListBox.Name = "LogListBox"
        Me.LogListBox.Size = New System.Drawing.Size(605, 303)
        Me.LogListBox.TabIndex = 27
        '
        'ClearLogButton
        '
        Me.ClearLogButton.CausesValidation = False
        Me.ClearLogButton.Location = New System.Drawing.Point(996, 10)
        Me.ClearLogButton.Name = "BorrarLogTellaNoBotonClick"
        Me.ClearLogButton.Size = New System.Drawing.Size(54, 42)
        Me.ClearLogButton.TabIndex = 28
        Me.ClearLogButton.TabStop = False
        Me.ClearLogButton.Text = "X"
        Me.ClearLogButton.UseVisualStyleBackColor = True
        '
        'EncryptInputTextBox
        '
        Me.EncryptInputTextBox.Location = New System.Drawing.Point(140, 285)
        Me.EncryptInputTextBox.Name = "CadenaAEncriptarTextBox"
        Me.EncryptInputTextBox.Size = New System.Drawing.Size(199, 20)
        Me.EncryptInputTextBox.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "cadena a encriptar"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 348)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Resultado encrptacion"
        '
        'EncryptedOutputTextBox
        '
        Me.EncryptedOutputTextBox.Location = New System.Drawing.Point(145, 345)
        Me.EncryptedOutputTextBox.Name = "CadenaEncriptadaTextBox"
        Me.EncryptedOutputTextBox.Size = New System.Drawing.Size(707, 20)
        Me.EncryptedOutputTextBox.TabIndex = 31
        '
        'EncryptButton
        '
        Me.EncryptButton.CausesValidation = False
        Me.EncryptButton.Location = New System.Drawing.Point(145, 311)
        Me.EncryptButton.Name = "EncriptarTellaNoBotonClick"
        Me.EncryptButton.Size = New System.Drawing.Size(100, 28)
        Me.EncryptButton.TabIndex = 33
        Me.EncryptButton.TabStop = False
        Me.EncryptButton.Text = "Encriptar"
        Me.EncryptButton.UseVisualStyleBackColor = True
        '
        'DecryptButton
        '
        Me.DecryptButton.CausesValidation = False
        Me.DecryptButton.Location = New System.Drawing.Point(251, 311)
        Me.DecryptButton.Name = "DesencriptarTellaNoBotonClick"
        Me.DecryptButton.Size = New System.Drawing.Size(128, 28)
        Me.DecryptButton.TabIndex = 34
        Me.DecryptButton.TabStop = False
        Me.DecryptButton.Text = "DesEncriptar"
        Me.DecryptButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GoToUrlButton)
        Me.GroupBox1.Controls.Add(Me.TransactionStatusButton)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TransactionUrlTextBox)
        Me.GroupBox1.Controls.Add(Me.TransactionIdTextBox)
        Me.GroupBox1.Controls.Add(Me.PayByLinkButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 401)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(575, 180)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ecopaynet Webservice Ixverention"
        '
        'GoToUrlButton
        '
        Me.GoToUrlButton.Location = New System.Drawing.Point(431, 92)
        Me.GoToUrlButton.Name = "ButtonIrAURL"
        Me.GoToUrlButton.Size = New System.Drawing.Size(108, 30)
        Me.GoToUrlButton.TabIndex = 28
        Me.GoToUrlButton.Text = "Ir"
        Me.GoToUrlButton.UseVisualStyleBackColor = True
        '
        'TransactionStatusButton
        '
        Me.TransactionStatusButton.Location = New System.Drawing.Point(249, 62)
        Me.TransactionStatusButton.Name = "ButtonEstadoTransaccion"
        Me.TransactionStatusButton.Size = New System.Drawing.Size(176, 30)
        Me.TransactionStatusButton.TabIndex = 27
        Me.TransactionStatusButton.Text = "Dame Estado Transaccion"
        Me.TransactionStatusButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(246, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "ID Transacción"
        '
        'TransactionUrlTextBox
        '
        Me.TransactionUrlTextBox.Location = New System.Drawing.Point(7, 98)
        Me.TransactionUrlTextBox.Name = "Ecopaynet_TextBoxUrlTransaccion"
        Me.TransactionUrlTextBox.ReadOnly = True
        Me.TransactionUrlTextBox.Size = New System.Drawing.Size(418, 20)
        Me.TransactionUrlTextBox.TabIndex = 25
        '
        'TransactionIdTextBox
        '
        Me.TransactionIdTextBox.Location = New System.Drawing.Point(249, 36)
        Me.TransactionIdTextBox.Name = "Ecopaynet_IdTransaccion"
        Me.TransactionIdTextBox.Size = New System.Drawing.Size(176, 20)
        Me.TransactionIdTextBox.TabIndex = 25
        '
        'PayByLinkButton
        '
        Me.PayByLinkButton.Location = New System.Drawing.Point(7, 20)
        Me.PayByLinkButton.Name = "Button_Ecopaynet_PayByLink"
        Me.PayByLinkButton.Size = New System.Drawing.Size(233, 72)
        Me.PayByLinkButton.TabIndex = 0
        Me.PayByLinkButton.Text = "Pay By Link - Iniciar Transacción (Tiene que existir una mesa con lineas con un Total de 2.1€) | Forma de PAGO 5 (tiene que existir)"
        Me.PayByLinkButton.UseVisualStyleBackColor = True
        '
        'PrintTestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 627)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DecryptButton)
        Me.Controls.Add(Me.EncryptButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EncryptedOutputTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EncryptInputTextBox)
        Me.Controls.Add(Me.ClearLogButton)
        Me.Controls.Add(Me.LogListBox)
        Me.Controls.Add(Me.ExportFullConfigButton)
        Me.Controls.Add(Me.MultiRtfPrintButton)
        Me.Controls.Add(Me.LowerFooterButton)
        Me.Controls.Add(Me.SepaImportButton)
        Me.Controls.Add(Me.ExceptionButton)
        Me.Controls.Add(Me.ExtractDesignsButton)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.SetPrinterButton)
        Me.Controls.Add(Me.ConfiguratorButton)
        Me.Name = "FormProvaImpresio"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Proves d'impresió"
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ConfiguratorButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PrinterDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents SetPrinterButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ExtractDesignsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExceptionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SepaImportButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LowerFooterButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MultiRtfPrintButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExportFullConfigButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LogListBox As System.Windows.Forms.ListBox
    Friend WithEvents ClearLogButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EncryptInputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EncryptedOutputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EncryptButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DecryptButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GoToUrlButton As System.Windows.Forms.Button
    Friend WithEvents TransactionStatusButton As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TransactionUrlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TransactionIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayByLinkButton As System.Windows.Forms.Button
End Class
