Partial Class PaymentTerminalForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PaymentPanel = New System.Windows.Forms.GroupBox()
        Me.PaymentAmountTextBox = New System.Windows.Forms.TextBox()
        Me.PaymentSubmitButton = New System.Windows.Forms.Button()
        Me.PaymentAmountLabel = New System.Windows.Forms.Label()
        Me.ConnectionPanel = New System.Windows.Forms.GroupBox()
        Me.InitializeButton = New System.Windows.Forms.Button()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.ServerLabel = New System.Windows.Forms.Label()
        Me.ServerTextBox = New System.Windows.Forms.TextBox()
        Me.ReturnPanel = New System.Windows.Forms.GroupBox()
        Me.ReturnAmountLabel = New System.Windows.Forms.Label()
        Me.ReturnAmountTextBox = New System.Windows.Forms.TextBox()
        Me.ReturnSubmitButton = New System.Windows.Forms.Button()
        Me.TransactionIdLabel = New System.Windows.Forms.Label()
        Me.TransactionIdTextBox = New System.Windows.Forms.TextBox()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.ClearLogButton = New System.Windows.Forms.Button()
        Me.PrintPanel = New System.Windows.Forms.GroupBox()
        Me.PrintTicketButton = New System.Windows.Forms.Button()
        Me.PrintTransactionIdLabel = New System.Windows.Forms.Label()
        Me.PrintTransactionIdTextBox = New System.Windows.Forms.TextBox()
        Me.PaymentPanel.SuspendLayout()
        Me.ConnectionPanel.SuspendLayout()
        Me.ReturnPanel.SuspendLayout()
        Me.PrintPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PaymentPanel
        '
        Me.PaymentPanel.Controls.Add(Me.PaymentAmountTextBox)
        Me.PaymentPanel.Controls.Add(Me.PaymentSubmitButton)
        Me.PaymentPanel.Controls.Add(Me.PaymentAmountLabel)
        Me.PaymentPanel.Location = New System.Drawing.Point(32, 93)
        Me.PaymentPanel.Name = "GroupBox1"
        Me.PaymentPanel.Size = New System.Drawing.Size(308, 136)
        Me.PaymentPanel.TabIndex = 0
        Me.PaymentPanel.TabStop = False
        Me.PaymentPanel.Text = "Pagar"
        '
        'PaymentAmountTextBox
        '
        Me.PaymentAmountTextBox.Location = New System.Drawing.Point(101, 34)
        Me.PaymentAmountTextBox.Name = "PagoImporteTextBox"
        Me.PaymentAmountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PaymentAmountTextBox.TabIndex = 3
        '
        'PaymentSubmitButton
        '
        Me.PaymentSubmitButton.Location = New System.Drawing.Point(55, 90)
        Me.PaymentSubmitButton.Name = "PagoButton"
        Me.PaymentSubmitButton.Size = New System.Drawing.Size(165, 23)
        Me.PaymentSubmitButton.TabIndex = 2
        Me.PaymentSubmitButton.Text = "Realizar Transaccion"
        Me.PaymentSubmitButton.UseVisualStyleBackColor = True
        '
        'PaymentAmountLabel
        '
        Me.PaymentAmountLabel.AutoSize = True
        Me.PaymentAmountLabel.Location = New System.Drawing.Point(35, 34)
        Me.PaymentAmountLabel.Name = "Label1"
        Me.PaymentAmountLabel.Size = New System.Drawing.Size(49, 13)
        Me.PaymentAmountLabel.TabIndex = 1
        Me.PaymentAmountLabel.Text = "Cantidad"
        '
        'ConnectionPanel
        '
        Me.ConnectionPanel.Controls.Add(Me.InitializeButton)
        Me.ConnectionPanel.Controls.Add(Me.PortLabel)
        Me.ConnectionPanel.Controls.Add(Me.PortTextBox)
        Me.ConnectionPanel.Controls.Add(Me.ServerLabel)
        Me.ConnectionPanel.Controls.Add(Me.ServerTextBox)
        Me.ConnectionPanel.Location = New System.Drawing.Point(32, 12)
        Me.ConnectionPanel.Name = "GroupBox2"
        Me.ConnectionPanel.Size = New System.Drawing.Size(677, 65)
        Me.ConnectionPanel.TabIndex = 1
        Me.ConnectionPanel.TabStop = False
        Me.ConnectionPanel.Text = "conexion"
        '
        'InitializeButton
        '
        Me.InitializeButton.Location = New System.Drawing.Point(441, 24)
        Me.InitializeButton.Name = "InicializarButton"
        Me.InitializeButton.Size = New System.Drawing.Size(165, 23)
        Me.InitializeButton.TabIndex = 6
        Me.InitializeButton.Text = "Inicializar"
        Me.InitializeButton.UseVisualStyleBackColor = True
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(257, 27)
        Me.PortLabel.Name = "Label3"
        Me.PortLabel.Size = New System.Drawing.Size(38, 13)
        Me.PortLabel.TabIndex = 5
        Me.PortLabel.Text = "Puerto"
        '
        'PortTextBox
        '
        Me.PortTextBox.Location = New System.Drawing.Point(318, 24)
        Me.PortTextBox.Name = "ConfigPuertoTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(77, 20)
        Me.PortTextBox.TabIndex = 4
        Me.PortTextBox.Text = "2001"
        '
        'ServerLabel
        '
        Me.ServerLabel.AutoSize = True
        Me.ServerLabel.Location = New System.Drawing.Point(7, 27)
        Me.ServerLabel.Name = "Label2"
        Me.ServerLabel.Size = New System.Drawing.Size(46, 13)
        Me.ServerLabel.TabIndex = 3
        Me.ServerLabel.Text = "Servidor"
        '
        'ServerTextBox
        '
        Me.ServerTextBox.Location = New System.Drawing.Point(68, 24)
        Me.ServerTextBox.Name = "ConfigServidorTextBox"
        Me.ServerTextBox.Size = New System.Drawing.Size(165, 20)
        Me.ServerTextBox.TabIndex = 2
        Me.ServerTextBox.Text = "10.0.0.50"
        '
        'ReturnPanel
        '
        Me.ReturnPanel.Controls.Add(Me.ReturnAmountLabel)
        Me.ReturnPanel.Controls.Add(Me.ReturnAmountTextBox)
        Me.ReturnPanel.Controls.Add(Me.ReturnSubmitButton)
        Me.ReturnPanel.Controls.Add(Me.TransactionIdLabel)
        Me.ReturnPanel.Controls.Add(Me.TransactionIdTextBox)
        Me.ReturnPanel.Location = New System.Drawing.Point(401, 93)
        Me.ReturnPanel.Name = "GroupBox3"
        Me.ReturnPanel.Size = New System.Drawing.Size(308, 136)
        Me.ReturnPanel.TabIndex = 3
        Me.ReturnPanel.TabStop = False
        Me.ReturnPanel.Text = "Retornar"
        '
        'ReturnAmountLabel
        '
        Me.ReturnAmountLabel.AutoSize = True
        Me.ReturnAmountLabel.Location = New System.Drawing.Point(27, 60)
        Me.ReturnAmountLabel.Name = "Label6"
        Me.ReturnAmountLabel.Size = New System.Drawing.Size(42, 13)
        Me.ReturnAmountLabel.TabIndex = 4
        Me.ReturnAmountLabel.Text = "Importe"
        '
        'ReturnAmountTextBox
        '
        Me.ReturnAmountTextBox.Location = New System.Drawing.Point(117, 57)
        Me.ReturnAmountTextBox.Name = "ImporteDecolucionTextBox"
        Me.ReturnAmountTextBox.Size = New System.Drawing.Size(165, 20)
        Me.ReturnAmountTextBox.TabIndex = 3
        '
        'ReturnSubmitButton
        '
        Me.ReturnSubmitButton.Location = New System.Drawing.Point(72, 92)
        Me.ReturnSubmitButton.Name = "DevolverButton"
        Me.ReturnSubmitButton.Size = New System.Drawing.Size(165, 23)
        Me.ReturnSubmitButton.TabIndex = 2
        Me.ReturnSubmitButton.Text = "Realizar Transaccion"
        Me.ReturnSubmitButton.UseVisualStyleBackColor = True
        '
        'TransactionIdLabel
        '
        Me.TransactionIdLabel.AutoSize = True
        Me.TransactionIdLabel.Location = New System.Drawing.Point(27, 34)
        Me.TransactionIdLabel.Name = "Label4"
        Me.TransactionIdLabel.Size = New System.Drawing.Size(75, 13)
        Me.TransactionIdLabel.TabIndex = 1
        Me.TransactionIdLabel.Text = "IdTransaccion"
        '
        'TransactionIdTextBox
        '
        Me.TransactionIdTextBox.Location = New System.Drawing.Point(117, 31)
        Me.TransactionIdTextBox.Name = "DevolverTextBox"
        Me.TransactionIdTextBox.Size = New System.Drawing.Size(165, 20)
        Me.TransactionIdTextBox.TabIndex = 0
        '
        'LogListBox
        '
        Me.LogListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.Location = New System.Drawing.Point(42, 255)
        Me.LogListBox.Name = "ListBox1"
        Me.LogListBox.Size = New System.Drawing.Size(890, 212)
        Me.LogListBox.TabIndex = 4
        '
        'ClearLogButton
        '
        Me.ClearLogButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearLogButton.Location = New System.Drawing.Point(948, 345)
        Me.ClearLogButton.Name = "LogBorrarButton"
        Me.ClearLogButton.Size = New System.Drawing.Size(43, 23)
        Me.ClearLogButton.TabIndex = 5
        Me.ClearLogButton.Text = "X"
        Me.ClearLogButton.UseVisualStyleBackColor = True
        '
        'PrintPanel
        '
        Me.PrintPanel.Controls.Add(Me.PrintTicketButton)
        Me.PrintPanel.Controls.Add(Me.PrintTransactionIdLabel)
        Me.PrintPanel.Controls.Add(Me.PrintTransactionIdTextBox)
        Me.PrintPanel.Location = New System.Drawing.Point(715, 93)
        Me.PrintPanel.Name = "GroupBox4"
        Me.PrintPanel.Size = New System.Drawing.Size(308, 136)
        Me.PrintPanel.TabIndex = 4
        Me.PrintPanel.TabStop = False
        Me.PrintPanel.Text = "Imprimir"
        '
        'PrintTicketButton
        '
        Me.PrintTicketButton.Location = New System.Drawing.Point(72, 92)
        Me.PrintTicketButton.Name = "ButtonImprimirTicket"
        Me.PrintTicketButton.Size = New System.Drawing.Size(165, 23)
        Me.PrintTicketButton.TabIndex = 2
        Me.PrintTicketButton.Text = "Imprimir Transaccion"
        Me.PrintTicketButton.UseVisualStyleBackColor = True
        '
        'PrintTransactionIdLabel
        '
        Me.PrintTransactionIdLabel.AutoSize = True
        Me.PrintTransactionIdLabel.Location = New System.Drawing.Point(27, 34)
        Me.PrintTransactionIdLabel.Name = "Label5"
        Me.PrintTransactionIdLabel.Size = New System.Drawing.Size(75, 13)
        Me.PrintTransactionIdLabel.TabIndex = 1
        Me.PrintTransactionIdLabel.Text = "IdTransaccion"
        '
        'PrintTransactionIdTextBox
        '
        Me.PrintTransactionIdTextBox.Location = New System.Drawing.Point(117, 31)
        Me.PrintTransactionIdTextBox.Name = "impresionidTextBox"
        Me.PrintTransactionIdTextBox.Size = New System.Drawing.Size(165, 20)
        Me.PrintTransactionIdTextBox.TabIndex = 0
        '
        'PaymentTerminalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 489)
        Me.Controls.Add(Me.PrintPanel)
        Me.Controls.Add(Me.ClearLogButton)
        Me.Controls.Add(Me.LogListBox)
        Me.Controls.Add(Me.ReturnPanel)
        Me.Controls.Add(Me.ConnectionPanel)
        Me.Controls.Add(Me.PaymentPanel)
        Me.Name = "FormPruebaTPVPCWEb"
        Me.Text = "Form1"
        Me.PaymentPanel.ResumeLayout(False)
        Me.PaymentPanel.PerformLayout()
        Me.ConnectionPanel.ResumeLayout(False)
        Me.ConnectionPanel.PerformLayout()
        Me.ReturnPanel.ResumeLayout(False)
        Me.ReturnPanel.PerformLayout()
        Me.PrintPanel.ResumeLayout(False)
        Me.PrintPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PaymentPanel As GroupBox
    Friend WithEvents PaymentAmountLabel As Label
    Friend WithEvents PaymentSubmitButton As Button
    Friend WithEvents ConnectionPanel As GroupBox
    Friend WithEvents PortLabel As Label
    Friend WithEvents PortTextBox As TextBox
    Friend WithEvents ServerLabel As Label
    Friend WithEvents ServerTextBox As TextBox
    Friend WithEvents ReturnPanel As GroupBox
    Friend WithEvents ReturnSubmitButton As Button
    Friend WithEvents TransactionIdLabel As Label
    Friend WithEvents TransactionIdTextBox As TextBox
    Friend WithEvents PaymentAmountTextBox As TextBox
    Friend WithEvents InitializeButton As Button
    Friend WithEvents LogListBox As ListBox
    Friend WithEvents ClearLogButton As Button
    Friend WithEvents PrintPanel As GroupBox
    Friend WithEvents PrintTicketButton As Button
    Friend WithEvents PrintTransactionIdLabel As Label
    Friend WithEvents PrintTransactionIdTextBox As TextBox
    Friend WithEvents ReturnAmountLabel As Label
    Friend WithEvents ReturnAmountTextBox As TextBox
End Class
