<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RestoreBackupForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.DirectoryTextEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RestoreCopyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ProcessLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.DirectoryLabel = New System.Windows.Forms.Label()
        Me.BrowseFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenBackupDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DirectoryTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.RestoreCopyButton)
        Me.PanelPie.Controls.Add(Me.ProcessLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 77)
        Me.PanelPie.Size = New System.Drawing.Size(568, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelPpal.Size = New System.Drawing.Size(568, 146)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'btn_directorio
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.CausesValidation = False
        Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(494, 29)
        Me.BrowseButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BrowseButton.Name = "btn_directorio"
        Me.BrowseButton.Size = New System.Drawing.Size(49, 22)
        Me.BrowseButton.TabIndex = 15
        Me.BrowseButton.TabStop = False
        Me.BrowseButton.Text = "..."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'utxt_ruta
        '
        Me.DirectoryTextEditor.Location = New System.Drawing.Point(12, 29)
        Me.DirectoryTextEditor.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DirectoryTextEditor.Name = "utxt_ruta"
        Me.DirectoryTextEditor.Size = New System.Drawing.Size(477, 22)
        Me.DirectoryTextEditor.TabIndex = 16
        '
        'AYUDA
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(212, 18)
        Me.HelpButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.HelpButton.Name = "AYUDA"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(122, 30)
        Me.HelpButton.TabIndex = 60
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'btn_back
        '
        Me.RestoreCopyButton.Appearance = Appearance2
        Me.RestoreCopyButton.BackColor = System.Drawing.Color.Transparent
        Me.RestoreCopyButton.ConHover = True
        Me.RestoreCopyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RestoreCopyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreCopyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.RestoreCopyButton.Image = Nothing
        Me.RestoreCopyButton.Location = New System.Drawing.Point(377, 18)
        Me.RestoreCopyButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RestoreCopyButton.Name = "btn_back"
        Me.RestoreCopyButton.PressedAppearance = Appearance2
        Me.RestoreCopyButton.Size = New System.Drawing.Size(178, 30)
        Me.RestoreCopyButton.TabIndex = 14
        Me.RestoreCopyButton.Text = "Restaurar Copia"
        Me.RestoreCopyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RestoreCopyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(15, 18)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(154, 30)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'lbl_proceso
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.BackColor2 = System.Drawing.Color.Transparent
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessLabel.Appearance = Appearance4
        Me.ProcessLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.ProcessLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessLabel.Location = New System.Drawing.Point(15, 20)
        Me.ProcessLabel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProcessLabel.Name = "lbl_proceso"
        Me.ProcessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessLabel.Size = New System.Drawing.Size(540, 25)
        Me.ProcessLabel.TabIndex = 68
        Me.ProcessLabel.Text = "Texto de prueba. Texto de prueba. Texto de prueba. "
        '
        'lbl_conexiones
        '
        Me.DirectoryLabel.AutoSize = True
        Me.DirectoryLabel.BackColor = System.Drawing.Color.Transparent
        Me.DirectoryLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectoryLabel.Location = New System.Drawing.Point(12, 6)
        Me.DirectoryLabel.Name = "lbl_conexiones"
        Me.DirectoryLabel.Size = New System.Drawing.Size(127, 15)
        Me.DirectoryLabel.TabIndex = 3
        Me.DirectoryLabel.Text = "Directorio de la copia"
        '
        'OpenBackupDialog
        '
        Me.OpenBackupDialog.Filter = "Copias (*.bak)|*.bak"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.BrowseButton)
        Me.Panel1.Controls.Add(Me.DirectoryLabel)
        Me.Panel1.Controls.Add(Me.DirectoryTextEditor)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(558, 67)
        Me.Panel1.TabIndex = 67
        '
        'FormCopiaSegRestore
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(568, 146)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.Name = "FormCopiaSegRestore"
        Me.ShowInTaskbar = False
        Me.Text = "RESTAURAR COPIAS DE SEGURIDAD"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DirectoryTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RestoreCopyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DirectoryLabel As System.Windows.Forms.Label
    Friend WithEvents DirectoryTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BrowseFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ProcessLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OpenBackupDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
End Class
