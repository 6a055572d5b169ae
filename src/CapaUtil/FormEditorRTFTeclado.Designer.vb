<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditorRTFTeclado
    Inherits CapaUtil.FormBaseVisual

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEditorRTFTeclado))
        Me.btn_salir = New CapaUtil.TellaNoBotonClick()
        Me.btn_borrar = New CapaUtil.TellaNoBotonClick()
        Me.btn_grabar = New CapaUtil.TellaNoBotonClick()
        Me.btn_imprimir = New CapaUtil.TellaNoBotonClick()
        Me.btn_color = New CapaUtil.TellaNoBotonClick()
        Me.btn_italica = New CapaUtil.TellaNoBotonClick()
        Me.btn_subrayado = New CapaUtil.TellaNoBotonClick()
        Me.btn_ji = New CapaUtil.TellaNoBotonClick()
        Me.btn_jc = New CapaUtil.TellaNoBotonClick()
        Me.btn_jd = New CapaUtil.TellaNoBotonClick()
        Me.btn_font = New CapaUtil.TellaNoBotonClick()
        Me.btn_negrita = New CapaUtil.TellaNoBotonClick()
        Me.DL_fuente = New System.Windows.Forms.FontDialog()
        Me.DL_Color = New System.Windows.Forms.ColorDialog()
        Me.RTF = New CapaUtil.TellaNoRTF_Imprimible()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.StatusStrip1)
        Me.PanelPpal.Controls.Add(Me.Panel3)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.RTF)
        Me.PanelPpal.Size = New System.Drawing.Size(659, 577)
        '
        'btn_salir
        '
        Me.btn_salir.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_salir.BackgroundImage = My.Resources.ResourcesBase.Esc
        Me.btn_salir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_salir.CausesValidation = False
        Me.btn_salir.Location = New System.Drawing.Point(95, 3)
        Me.btn_salir.Name = "btn_salir"
        Me.btn_salir.Size = New System.Drawing.Size(40, 40)
        Me.btn_salir.TabIndex = 22
        Me.btn_salir.TabStop = False
        Me.btn_salir.UseVisualStyleBackColor = False
        '
        'btn_borrar
        '
        Me.btn_borrar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_borrar.BackgroundImage = My.Resources.ResourcesBase.F2
        Me.btn_borrar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_borrar.CausesValidation = False
        Me.btn_borrar.Location = New System.Drawing.Point(49, 3)
        Me.btn_borrar.Name = "btn_borrar"
        Me.btn_borrar.Size = New System.Drawing.Size(40, 40)
        Me.btn_borrar.TabIndex = 21
        Me.btn_borrar.TabStop = False
        Me.btn_borrar.UseVisualStyleBackColor = False
        '
        'btn_grabar
        '
        Me.btn_grabar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_grabar.BackgroundImage = My.Resources.ResourcesBase.F5
        Me.btn_grabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_grabar.CausesValidation = False
        Me.btn_grabar.Location = New System.Drawing.Point(3, 3)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.Size = New System.Drawing.Size(40, 40)
        Me.btn_grabar.TabIndex = 20
        Me.btn_grabar.TabStop = False
        Me.btn_grabar.UseVisualStyleBackColor = False
        '
        'btn_imprimir
        '
        Me.btn_imprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_imprimir.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_imprimir.BackgroundImage = My.Resources.ResourcesBase.F3
        Me.btn_imprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_imprimir.CausesValidation = False
        Me.btn_imprimir.Location = New System.Drawing.Point(3, 3)
        Me.btn_imprimir.Name = "btn_imprimir"
        Me.btn_imprimir.Size = New System.Drawing.Size(40, 40)
        Me.btn_imprimir.TabIndex = 19
        Me.btn_imprimir.TabStop = False
        Me.btn_imprimir.UseVisualStyleBackColor = False
        '
        'btn_color
        '
        Me.btn_color.BackColor = System.Drawing.Color.Red
        Me.btn_color.CausesValidation = False
        Me.btn_color.Location = New System.Drawing.Point(49, 3)
        Me.btn_color.Name = "btn_color"
        Me.btn_color.Size = New System.Drawing.Size(40, 40)
        Me.btn_color.TabIndex = 16
        Me.btn_color.TabStop = False
        Me.btn_color.UseVisualStyleBackColor = False
        '
        'btn_italica
        '
        Me.btn_italica.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_italica.CausesValidation = False
        Me.btn_italica.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_italica.ForeColor = System.Drawing.Color.Black
        Me.btn_italica.Location = New System.Drawing.Point(310, 3)
        Me.btn_italica.Name = "btn_italica"
        Me.btn_italica.Size = New System.Drawing.Size(40, 40)
        Me.btn_italica.TabIndex = 15
        Me.btn_italica.TabStop = False
        Me.btn_italica.Text = "I"
        Me.btn_italica.UseVisualStyleBackColor = False
        '
        'btn_subrayado
        '
        Me.btn_subrayado.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_subrayado.CausesValidation = False
        Me.btn_subrayado.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_subrayado.ForeColor = System.Drawing.Color.Black
        Me.btn_subrayado.Location = New System.Drawing.Point(356, 3)
        Me.btn_subrayado.Name = "btn_subrayado"
        Me.btn_subrayado.Size = New System.Drawing.Size(40, 40)
        Me.btn_subrayado.TabIndex = 14
        Me.btn_subrayado.TabStop = False
        Me.btn_subrayado.Text = "U"
        Me.btn_subrayado.UseVisualStyleBackColor = False
        '
        'btn_ji
        '
        Me.btn_ji.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_ji.CausesValidation = False
        Me.btn_ji.Image = CType(resources.GetObject("btn_ji.Image"), System.Drawing.Image)
        Me.btn_ji.Location = New System.Drawing.Point(111, 3)
        Me.btn_ji.Name = "btn_ji"
        Me.btn_ji.Size = New System.Drawing.Size(40, 40)
        Me.btn_ji.TabIndex = 13
        Me.btn_ji.TabStop = False
        Me.btn_ji.UseVisualStyleBackColor = False
        '
        'btn_jc
        '
        Me.btn_jc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_jc.CausesValidation = False
        Me.btn_jc.Image = CType(resources.GetObject("btn_jc.Image"), System.Drawing.Image)
        Me.btn_jc.Location = New System.Drawing.Point(157, 3)
        Me.btn_jc.Name = "btn_jc"
        Me.btn_jc.Size = New System.Drawing.Size(40, 40)
        Me.btn_jc.TabIndex = 12
        Me.btn_jc.TabStop = False
        Me.btn_jc.UseVisualStyleBackColor = False
        '
        'btn_jd
        '
        Me.btn_jd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_jd.CausesValidation = False
        Me.btn_jd.Image = CType(resources.GetObject("btn_jd.Image"), System.Drawing.Image)
        Me.btn_jd.Location = New System.Drawing.Point(203, 3)
        Me.btn_jd.Name = "btn_jd"
        Me.btn_jd.Size = New System.Drawing.Size(40, 40)
        Me.btn_jd.TabIndex = 11
        Me.btn_jd.TabStop = False
        Me.btn_jd.UseVisualStyleBackColor = False
        '
        'btn_font
        '
        Me.btn_font.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_font.CausesValidation = False
        Me.btn_font.Location = New System.Drawing.Point(3, 3)
        Me.btn_font.Name = "btn_font"
        Me.btn_font.Size = New System.Drawing.Size(40, 40)
        Me.btn_font.TabIndex = 10
        Me.btn_font.TabStop = False
        Me.btn_font.Text = "ABC"
        Me.btn_font.UseVisualStyleBackColor = False
        '
        'btn_negrita
        '
        Me.btn_negrita.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_negrita.CausesValidation = False
        Me.btn_negrita.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_negrita.ForeColor = System.Drawing.Color.Black
        Me.btn_negrita.Location = New System.Drawing.Point(264, 3)
        Me.btn_negrita.Name = "btn_negrita"
        Me.btn_negrita.Size = New System.Drawing.Size(40, 40)
        Me.btn_negrita.TabIndex = 9
        Me.btn_negrita.TabStop = False
        Me.btn_negrita.Text = "B"
        Me.btn_negrita.UseVisualStyleBackColor = False
        '
        'RTF
        '
        Me.RTF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RTF.BackColor = System.Drawing.Color.White
        Me.RTF.Location = New System.Drawing.Point(16, 66)
        Me.RTF.Name = "RTF"
        Me.RTF.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTF.Size = New System.Drawing.Size(624, 482)
        Me.RTF.TabIndex = 70
        Me.RTF.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btn_negrita)
        Me.Panel1.Controls.Add(Me.btn_font)
        Me.Panel1.Controls.Add(Me.btn_jd)
        Me.Panel1.Controls.Add(Me.btn_jc)
        Me.Panel1.Controls.Add(Me.btn_ji)
        Me.Panel1.Controls.Add(Me.btn_color)
        Me.Panel1.Controls.Add(Me.btn_subrayado)
        Me.Panel1.Controls.Add(Me.btn_italica)
        Me.Panel1.Location = New System.Drawing.Point(173, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(401, 48)
        Me.Panel1.TabIndex = 72
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btn_salir)
        Me.Panel2.Controls.Add(Me.btn_borrar)
        Me.Panel2.Controls.Add(Me.btn_grabar)
        Me.Panel2.Location = New System.Drawing.Point(16, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(140, 48)
        Me.Panel2.TabIndex = 73
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.btn_imprimir)
        Me.Panel3.Location = New System.Drawing.Point(592, 12)
        Me.Panel3.MinimumSize = New System.Drawing.Size(48, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(48, 48)
        Me.Panel3.TabIndex = 74
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsStatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 555)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(659, 22)
        Me.StatusStrip1.TabIndex = 75
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsStatusLabel
        '
        Me.tsStatusLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.tsStatusLabel.Name = "tsStatusLabel"
        Me.tsStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'FormEditorRTFTeclado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.ClientSize = New System.Drawing.Size(659, 577)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(671, 170)
        Me.Name = "FormEditorRTFTeclado"
        Me.ShowInTaskbar = False
        Me.Text = "Editor de documentos"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RTF As TellaNoRTF_Imprimible
    Friend WithEvents DL_fuente As FontDialog
    Friend WithEvents DL_Color As ColorDialog
    Friend WithEvents btn_italica As TellaNoBotonClick
    Friend WithEvents btn_subrayado As TellaNoBotonClick
    Friend WithEvents btn_ji As TellaNoBotonClick
    Friend WithEvents btn_jc As TellaNoBotonClick
    Friend WithEvents btn_jd As TellaNoBotonClick
    Friend WithEvents btn_font As TellaNoBotonClick
    Friend WithEvents btn_negrita As TellaNoBotonClick
    Friend WithEvents btn_color As TellaNoBotonClick
    Friend WithEvents btn_imprimir As TellaNoBotonClick
    Friend WithEvents btn_grabar As TellaNoBotonClick
    Friend WithEvents btn_borrar As TellaNoBotonClick
    Friend WithEvents btn_salir As TellaNoBotonClick
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents tsStatusLabel As ToolStripStatusLabel
End Class
