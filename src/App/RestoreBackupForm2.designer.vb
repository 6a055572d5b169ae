<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RestoreBackupForm2
	Inherits CapaUtil.FormBaseVisualConPie

	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.BrowseDirectoryButton = New CapaUtil.TellaNoBotonClick()
        Me.PathTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RestoreButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ProcessLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.DirectoryLabel = New System.Windows.Forms.Label()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.BackupFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PathTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.RestoreButton)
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
        'BrowseDirectoryButton
        '
        Me.BrowseDirectoryButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseDirectoryButton.CausesValidation = False
        Me.BrowseDirectoryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseDirectoryButton.Location = New System.Drawing.Point(494, 29)
        Me.BrowseDirectoryButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BrowseDirectoryButton.Name = "btn_directorio"
        Me.BrowseDirectoryButton.Size = New System.Drawing.Size(49, 22)
        Me.BrowseDirectoryButton.TabIndex = 15
        Me.BrowseDirectoryButton.TabStop = False
        Me.BrowseDirectoryButton.Text = "..."
        Me.BrowseDirectoryButton.UseVisualStyleBackColor = True
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(12, 29)
        Me.PathTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PathTextBox.Name = "utxt_ruta"
        Me.PathTextBox.Size = New System.Drawing.Size(477, 22)
        Me.PathTextBox.TabIndex = 16
        '
        'HelpButton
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
        'RestoreButton
        '
        Me.RestoreButton.Appearance = Appearance2
        Me.RestoreButton.BackColor = System.Drawing.Color.Transparent
        Me.RestoreButton.ConHover = True
        Me.RestoreButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RestoreButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.RestoreButton.Image = Nothing
        Me.RestoreButton.Location = New System.Drawing.Point(377, 18)
        Me.RestoreButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RestoreButton.Name = "btn_back"
        Me.RestoreButton.PressedAppearance = Appearance2
        Me.RestoreButton.Size = New System.Drawing.Size(178, 30)
        Me.RestoreButton.TabIndex = 14
        Me.RestoreButton.Text = "Restaurar Copia"
        Me.RestoreButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RestoreButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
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
        'ProcessLabel
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColor2 = System.Drawing.Color.Transparent
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderColor = System.Drawing.Color.Transparent
        Appearance8.BorderColor3DBase = System.Drawing.Color.Red
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 12.0!
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessLabel.Appearance = Appearance8
        Me.ProcessLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessLabel.Location = New System.Drawing.Point(15, 20)
        Me.ProcessLabel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProcessLabel.Name = "lbl_proceso"
        Me.ProcessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessLabel.Size = New System.Drawing.Size(540, 25)
        Me.ProcessLabel.TabIndex = 68
        Me.ProcessLabel.Text = "Texto de prueba. Texto de prueba. Texto de prueba. "
        '
        'DirectoryLabel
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
        'BackupFileDialog
        '
        Me.BackupFileDialog.Filter = "Copias (*.bak)|*.bak"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.BrowseDirectoryButton)
        Me.Panel1.Controls.Add(Me.DirectoryLabel)
        Me.Panel1.Controls.Add(Me.PathTextBox)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(558, 67)
        Me.Panel1.TabIndex = 67
        '
        'RestoreBackupForm2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(568, 146)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.Name = "FormCopiaSegRestoreBdpSecurity"
        Me.ShowInTaskbar = False
        Me.Text = "BDPSECURITY: RESTAURAR COPIAS DE SEGURIDAD"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PathTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RestoreButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DirectoryLabel As System.Windows.Forms.Label
    Friend WithEvents PathTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ProcessLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents BackupFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BrowseDirectoryButton As CapaUtil.TellaNoBotonClick
End Class
