<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubscriptionUpdateForm
    Inherits TouchKeyboardForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents DistributorIdEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DistributorIdLabel As System.Windows.Forms.Label
    Friend WithEvents SubscriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents ClientCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SubscriptionCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DistributorIdNoteLabel As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.PasswordEditor = New CapaUtil.TellaNoEditorTexto()
    Me.LblPassword = New System.Windows.Forms.Label()
    Me.DistributorIdEditor = New CapaUtil.TellaNoEditorTexto()
    Me.DistributorIdLabel = New System.Windows.Forms.Label()
    Me.SubscriptionLabel = New System.Windows.Forms.Label()
    Me.ClientLabel = New System.Windows.Forms.Label()
    Me.ClientCaptionLabel = New System.Windows.Forms.Label()
    Me.SubscriptionCaptionLabel = New System.Windows.Forms.Label()
    Me.DistributorIdNoteLabel = New System.Windows.Forms.Label()
    Me.PanelPpal.SuspendLayout()
    CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DistributorIdEditor, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'KeyboardPanel
    '
    Me.KeyboardPanel.Location = New System.Drawing.Point(0, 146)
    '
    'PanelPie
    '
    Me.PanelPie.Location = New System.Drawing.Point(0, 449)
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.DistributorIdNoteLabel)
    Me.PanelPpal.Controls.Add(Me.ClientCaptionLabel)
    Me.PanelPpal.Controls.Add(Me.SubscriptionCaptionLabel)
    Me.PanelPpal.Controls.Add(Me.ClientLabel)
    Me.PanelPpal.Controls.Add(Me.SubscriptionLabel)
    Me.PanelPpal.Controls.Add(Me.DistributorIdEditor)
    Me.PanelPpal.Controls.Add(Me.DistributorIdLabel)
    Me.PanelPpal.Controls.Add(Me.PasswordEditor)
    Me.PanelPpal.Controls.Add(Me.LblPassword)
    Me.PanelPpal.Size = New System.Drawing.Size(857, 504)
    Me.PanelPpal.Controls.SetChildIndex(Me.LblPassword, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.PasswordEditor, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.DistributorIdLabel, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.DistributorIdEditor, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.SubscriptionLabel, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.ClientLabel, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.SubscriptionCaptionLabel, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.ClientCaptionLabel, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.DistributorIdNoteLabel, 0)
    '
    'PasswordEditor
    '
    Appearance1.BackColor = System.Drawing.Color.White
    Appearance1.BackColorDisabled = System.Drawing.Color.White
    Appearance1.FontData.BoldAsString = "True"
    Appearance1.FontData.Name = "Arial"
    Appearance1.FontData.SizeInPoints = 12.0!
    Me.PasswordEditor.Appearance = Appearance1
    Me.PasswordEditor.Location = New System.Drawing.Point(204, 113)
    Me.PasswordEditor.MaxLength = 80
    Me.PasswordEditor.Name = "CxPassword"
    Me.PasswordEditor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
    Me.PasswordEditor.Size = New System.Drawing.Size(301, 27)
    Me.PasswordEditor.TabIndex = 189
    '
    'LblPassword
    '
    Me.LblPassword.AutoSize = True
    Me.LblPassword.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblPassword.Location = New System.Drawing.Point(35, 117)
    Me.LblPassword.Name = "LblPassword"
    Me.LblPassword.Size = New System.Drawing.Size(36, 19)
    Me.LblPassword.TabIndex = 191
    Me.LblPassword.Text = "xxx"
    '
    'DistributorIdEditor
    '
    Appearance2.BackColor = System.Drawing.Color.White
    Appearance2.BackColorDisabled = System.Drawing.Color.White
    Appearance2.FontData.BoldAsString = "True"
    Appearance2.FontData.Name = "Arial"
    Appearance2.FontData.SizeInPoints = 12.0!
    Me.DistributorIdEditor.Appearance = Appearance2
    Me.DistributorIdEditor.Location = New System.Drawing.Point(204, 81)
    Me.DistributorIdEditor.MaxLength = 80
    Me.DistributorIdEditor.Name = "CxIdDistribuidor"
    Me.DistributorIdEditor.Size = New System.Drawing.Size(301, 27)
    Me.DistributorIdEditor.TabIndex = 201
    '
    'DistributorIdLabel
    '
    Me.DistributorIdLabel.AutoSize = True
    Me.DistributorIdLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DistributorIdLabel.Location = New System.Drawing.Point(35, 85)
    Me.DistributorIdLabel.Name = "LblID_Distribuidor"
    Me.DistributorIdLabel.Size = New System.Drawing.Size(36, 19)
    Me.DistributorIdLabel.TabIndex = 200
    Me.DistributorIdLabel.Text = "xxx"
    '
    'SubscriptionLabel
    '
    Me.SubscriptionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SubscriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.SubscriptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
    Me.SubscriptionLabel.Location = New System.Drawing.Point(204, 16)
    Me.SubscriptionLabel.Name = "CxSuscripcion"
    Me.SubscriptionLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
    Me.SubscriptionLabel.Size = New System.Drawing.Size(132, 27)
    Me.SubscriptionLabel.TabIndex = 202
    Me.SubscriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SubscriptionLabel.UseMnemonic = False
    '
    'ClientLabel
    '
    Me.ClientLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.ClientLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ClientLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
    Me.ClientLabel.Location = New System.Drawing.Point(204, 49)
    Me.ClientLabel.Name = "CxCliente"
    Me.ClientLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
    Me.ClientLabel.Size = New System.Drawing.Size(386, 27)
    Me.ClientLabel.TabIndex = 203
    Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ClientLabel.UseMnemonic = False
    '
    'ClientCaptionLabel
    '
    Me.ClientCaptionLabel.AutoSize = True
    Me.ClientCaptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ClientCaptionLabel.Location = New System.Drawing.Point(35, 53)
    Me.ClientCaptionLabel.Name = "LblCliente"
    Me.ClientCaptionLabel.Size = New System.Drawing.Size(36, 19)
    Me.ClientCaptionLabel.TabIndex = 205
    Me.ClientCaptionLabel.Text = "xxx"
    '
    'SubscriptionCaptionLabel
    '
    Me.SubscriptionCaptionLabel.AutoSize = True
    Me.SubscriptionCaptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubscriptionCaptionLabel.Location = New System.Drawing.Point(35, 20)
    Me.SubscriptionCaptionLabel.Name = "LblSuscripcion"
    Me.SubscriptionCaptionLabel.Size = New System.Drawing.Size(36, 19)
    Me.SubscriptionCaptionLabel.TabIndex = 204
    Me.SubscriptionCaptionLabel.Text = "xxx"
    '
    'DistributorIdNoteLabel
    '
    Me.DistributorIdNoteLabel.AutoSize = True
    Me.DistributorIdNoteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DistributorIdNoteLabel.Location = New System.Drawing.Point(512, 86)
    Me.DistributorIdNoteLabel.Name = "LblID_Distribuidor2"
    Me.DistributorIdNoteLabel.Size = New System.Drawing.Size(36, 19)
    Me.DistributorIdNoteLabel.TabIndex = 206
    Me.DistributorIdNoteLabel.Text = "xxx"
    '
    'SubscriptionUpdateForm
    '
    Me.ClientSize = New System.Drawing.Size(857, 504)
    Me.Name = "FormLx_SuscripcionUpdate"
    Me.PanelPpal.ResumeLayout(False)
    Me.PanelPpal.PerformLayout()
    CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DistributorIdEditor, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
End Class
