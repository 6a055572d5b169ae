<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BulkArticleForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CreateButton = New CapaUtil.TellaNoBotonClick()
        Me.ExitButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DestroyButton = New CapaUtil.TellaNoBotonClick()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TemplateCodeInput = New CapaUtil.TellaNoEditorNumerico()
        Me.CreateStartCodeInput = New CapaUtil.TellaNoEditorNumerico()
        Me.CreateCountInput = New CapaUtil.TellaNoEditorNumerico()
        Me.DestroyStartCodeInput = New CapaUtil.TellaNoEditorNumerico()
        Me.DestroyEndCodeInput = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.TemplateCodeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreateStartCodeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreateCountInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestroyStartCodeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestroyEndCodeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CreateButton
        '
        Me.CreateButton.Location = New System.Drawing.Point(76, 212)
        Me.CreateButton.Name = "cmdCrear"
        Me.CreateButton.Size = New System.Drawing.Size(159, 44)
        Me.CreateButton.TabIndex = 0
        Me.CreateButton.Text = "CREAR"
        Me.CreateButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(287, 297)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.Size = New System.Drawing.Size(159, 44)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(19, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 29)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "CREACIÓN MASIVA  DE ARTÍCULOS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Articulo plantilla:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(20, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(266, 29)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "DESTRUCCIÓN MASIVA  DE ARTÍCULOS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Código inicial:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Nº de artículos:"
        '
        'DestroyButton
        '
        Me.DestroyButton.Location = New System.Drawing.Point(96, 211)
        Me.DestroyButton.Name = "cmdDestruir"
        Me.DestroyButton.Size = New System.Drawing.Size(159, 44)
        Me.DestroyButton.TabIndex = 7
        Me.DestroyButton.Text = "DESTRUIR"
        Me.DestroyButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Código inicial:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(30, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Código final:"
        '
        'TemplateCodeInput
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Right
        Me.TemplateCodeInput.Appearance = Appearance1
        Me.TemplateCodeInput.Location = New System.Drawing.Point(124, 78)
        Me.TemplateCodeInput.MaskInput = "nnnnnnnnnnnnn"
        Me.TemplateCodeInput.Name = "CrearArtiPlantilla"
        Me.TemplateCodeInput.Size = New System.Drawing.Size(174, 21)
        Me.TemplateCodeInput.TabIndex = 10
        Me.TemplateCodeInput.Value = CType(1001D, Decimal)
        '
        'CreateStartCodeInput
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Right
        Me.CreateStartCodeInput.Appearance = Appearance2
        Me.CreateStartCodeInput.Location = New System.Drawing.Point(124, 108)
        Me.CreateStartCodeInput.MaskInput = "nnnnnnnnnnnnn"
        Me.CreateStartCodeInput.Name = "CrearCodIni"
        Me.CreateStartCodeInput.Size = New System.Drawing.Size(174, 21)
        Me.CreateStartCodeInput.TabIndex = 11
        Me.CreateStartCodeInput.Value = CType(9000000000001D, Decimal)
        '
        'CreateCountInput
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Right
        Me.CreateCountInput.Appearance = Appearance3
        Me.CreateCountInput.Location = New System.Drawing.Point(124, 141)
        Me.CreateCountInput.MaskInput = "nnnnnnnnnnnnn"
        Me.CreateCountInput.Name = "CrearNumArti"
        Me.CreateCountInput.Size = New System.Drawing.Size(174, 21)
        Me.CreateCountInput.TabIndex = 12
        Me.CreateCountInput.Value = CType(10000D, Decimal)
        '
        'DestroyStartCodeInput
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Right
        Me.DestroyStartCodeInput.Appearance = Appearance4
        Me.DestroyStartCodeInput.Location = New System.Drawing.Point(113, 78)
        Me.DestroyStartCodeInput.MaskInput = "nnnnnnnnnnnnn"
        Me.DestroyStartCodeInput.Name = "DestruirCodIni"
        Me.DestroyStartCodeInput.Size = New System.Drawing.Size(174, 21)
        Me.DestroyStartCodeInput.TabIndex = 13
        Me.DestroyStartCodeInput.Value = CType(9000000000001D, Decimal)
        '
        'DestroyEndCodeInput
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Right
        Me.DestroyEndCodeInput.Appearance = Appearance5
        Me.DestroyEndCodeInput.Location = New System.Drawing.Point(113, 109)
        Me.DestroyEndCodeInput.MaskInput = "nnnnnnnnnnnnn"
        Me.DestroyEndCodeInput.Name = "DestruirCodFin"
        Me.DestroyEndCodeInput.Size = New System.Drawing.Size(174, 21)
        Me.DestroyEndCodeInput.TabIndex = 14
        Me.DestroyEndCodeInput.Value = CType(9999999999999D, Decimal)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CreateButton)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CreateCountInput)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CreateStartCodeInput)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TemplateCodeInput)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(362, 269)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.DestroyButton)
        Me.GroupBox2.Controls.Add(Me.DestroyEndCodeInput)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DestroyStartCodeInput)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(385, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(318, 270)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        '
        'BulkArticleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(736, 355)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ExitButton)
        Me.Name = "FormCreacionMasivaArticulos"
        Me.Text = "FormCreacionMasivaArticulos"
        CType(Me.TemplateCodeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreateStartCodeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreateCountInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestroyStartCodeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestroyEndCodeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CreateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DestroyButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TemplateCodeInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CreateStartCodeInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CreateCountInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DestroyStartCodeInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DestroyEndCodeInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
