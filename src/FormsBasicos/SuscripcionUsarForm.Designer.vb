<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SuscripcionUsarForm
    Inherits TouchKeyboardForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SuscripcionInput = New CapaUtil.TellaNoEditorTexto()
        Me.PasswordInput = New CapaUtil.TellaNoEditorTexto()
        Me.ClienteInput = New CapaUtil.TellaNoEditorTexto()
        Me.DistribuidorIdLabel = New System.Windows.Forms.Label()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.ClienteLabel = New System.Windows.Forms.Label()
        Me.SuscripcionLabel = New System.Windows.Forms.Label()
        Me.DistribuidorIdInput = New CapaUtil.TellaNoEditorTexto()
        Me.DistribuidorIdLabel2 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SuscripcionInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClienteInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistribuidorIdInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 152)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 455)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DistribuidorIdLabel2)
        Me.PanelPpal.Controls.Add(Me.DistribuidorIdInput)
        Me.PanelPpal.Controls.Add(Me.SuscripcionInput)
        Me.PanelPpal.Controls.Add(Me.PasswordInput)
        Me.PanelPpal.Controls.Add(Me.ClienteInput)
        Me.PanelPpal.Controls.Add(Me.DistribuidorIdLabel)
        Me.PanelPpal.Controls.Add(Me.LblPassword)
        Me.PanelPpal.Controls.Add(Me.ClienteLabel)
        Me.PanelPpal.Controls.Add(Me.SuscripcionLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 510)
        Me.PanelPpal.Controls.SetChildIndex(Me.SuscripcionLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ClienteLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LblPassword, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DistribuidorIdLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ClienteInput, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PasswordInput, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SuscripcionInput, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DistribuidorIdInput, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DistribuidorIdLabel2, 0)
        '
        'SuscripcionInput
        '
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorDisabled = System.Drawing.Color.White
        Appearance41.FontData.BoldAsString = "True"
        Appearance41.FontData.Name = "Arial"
        Appearance41.FontData.SizeInPoints = 12.0!
        Me.SuscripcionInput.Appearance = Appearance41
        Me.SuscripcionInput.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SuscripcionInput.Location = New System.Drawing.Point(212, 21)
        Me.SuscripcionInput.MaxLength = 6
        Me.SuscripcionInput.Name = "CxSuscripcion"
        Me.SuscripcionInput.Size = New System.Drawing.Size(89, 27)
        Me.SuscripcionInput.TabIndex = 163
        '
        'PasswordInput
        '
        Appearance43.BackColor = System.Drawing.Color.White
        Appearance43.BackColorDisabled = System.Drawing.Color.White
        Appearance43.FontData.BoldAsString = "True"
        Appearance43.FontData.Name = "Arial"
        Appearance43.FontData.SizeInPoints = 12.0!
        Me.PasswordInput.Appearance = Appearance43
        Me.PasswordInput.Location = New System.Drawing.Point(212, 119)
        Me.PasswordInput.MaxLength = 80
        Me.PasswordInput.Name = "CxPassword"
        Me.PasswordInput.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordInput.Size = New System.Drawing.Size(285, 27)
        Me.PasswordInput.TabIndex = 176
        '
        'ClienteInput
        '
        Appearance44.BackColor = System.Drawing.Color.White
        Appearance44.BackColorDisabled = System.Drawing.Color.White
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Arial"
        Appearance44.FontData.SizeInPoints = 12.0!
        Me.ClienteInput.Appearance = Appearance44
        Me.ClienteInput.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ClienteInput.Location = New System.Drawing.Point(212, 53)
        Me.ClienteInput.MaxLength = 60
        Me.ClienteInput.Name = "CxCliente"
        Me.ClienteInput.Size = New System.Drawing.Size(357, 27)
        Me.ClienteInput.TabIndex = 168
        '
        'DistribuidorIdLabel
        '
        Me.DistribuidorIdLabel.AutoSize = True
        Me.DistribuidorIdLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistribuidorIdLabel.Location = New System.Drawing.Point(32, 90)
        Me.DistribuidorIdLabel.Name = "LblID_Distribuidor"
        Me.DistribuidorIdLabel.Size = New System.Drawing.Size(36, 19)
        Me.DistribuidorIdLabel.TabIndex = 188
        Me.DistribuidorIdLabel.Text = "xxx"
        '
        'LblPassword
        '
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.Location = New System.Drawing.Point(32, 123)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(36, 19)
        Me.LblPassword.TabIndex = 187
        Me.LblPassword.Text = "xxx"
        '
        'ClienteLabel
        '
        Me.ClienteLabel.AutoSize = True
        Me.ClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteLabel.Location = New System.Drawing.Point(32, 57)
        Me.ClienteLabel.Name = "LblCliente"
        Me.ClienteLabel.Size = New System.Drawing.Size(36, 19)
        Me.ClienteLabel.TabIndex = 178
        Me.ClienteLabel.Text = "xxx"
        '
        'SuscripcionLabel
        '
        Me.SuscripcionLabel.AutoSize = True
        Me.SuscripcionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuscripcionLabel.Location = New System.Drawing.Point(32, 25)
        Me.SuscripcionLabel.Name = "LblSuscripcion"
        Me.SuscripcionLabel.Size = New System.Drawing.Size(36, 19)
        Me.SuscripcionLabel.TabIndex = 177
        Me.SuscripcionLabel.Text = "xxx"
        '
        'DistribuidorIdInput
        '
        Appearance42.BackColor = System.Drawing.Color.White
        Appearance42.BackColorDisabled = System.Drawing.Color.White
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Arial"
        Appearance42.FontData.SizeInPoints = 12.0!
        Me.DistribuidorIdInput.Appearance = Appearance42
        Me.DistribuidorIdInput.Location = New System.Drawing.Point(212, 86)
        Me.DistribuidorIdInput.MaxLength = 80
        Me.DistribuidorIdInput.Name = "CxIdDistribuidor"
        Me.DistribuidorIdInput.Size = New System.Drawing.Size(285, 27)
        Me.DistribuidorIdInput.TabIndex = 199
        '
        'DistribuidorIdLabel2
        '
        Me.DistribuidorIdLabel2.AutoSize = True
        Me.DistribuidorIdLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistribuidorIdLabel2.Location = New System.Drawing.Point(506, 90)
        Me.DistribuidorIdLabel2.Name = "LblID_Distribuidor2"
        Me.DistribuidorIdLabel2.Size = New System.Drawing.Size(36, 19)
        Me.DistribuidorIdLabel2.TabIndex = 200
        Me.DistribuidorIdLabel2.Text = "xxx"
        '
        'FormLx_SuscripcionUsar
        '
        Me.ClientSize = New System.Drawing.Size(857, 510)
        Me.Name = "FormLx_SuscripcionUsar"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.SuscripcionInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClienteInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistribuidorIdInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SuscripcionInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PasswordInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ClienteInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DistribuidorIdLabel As Windows.Forms.Label
    Friend WithEvents LblPassword As Windows.Forms.Label
    Friend WithEvents ClienteLabel As Windows.Forms.Label
    Friend WithEvents SuscripcionLabel As Windows.Forms.Label
    Friend WithEvents DistribuidorIdInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DistribuidorIdLabel2 As Windows.Forms.Label
End Class
