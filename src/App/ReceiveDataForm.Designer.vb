<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReceiveDataForm
    Inherits CapaUtil.FormBaseVisualConPie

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
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DrivesCheckBox = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OriginPathEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TactileKeyboard = New CapaUtil.zTecladoTactil()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReadDataButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RecoveryPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.LogPanel = New System.Windows.Forms.Panel()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ViewDetailButton = New CapaRecursos.BotonGris()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.OriginPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.RecoveryPanel.SuspendLayout()
        Me.LogPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ReadDataButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 173)
        Me.PanelPie.Size = New System.Drawing.Size(625, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LogPanel)
        Me.PanelPpal.Controls.Add(Me.Label3)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TactileKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(625, 242)
        Me.PanelPpal.Controls.SetChildIndex(Me.TactileKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LogPanel, 0)
        '
        'uchk_unidades
        '
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.DrivesCheckBox.Appearance = Appearance17
        Me.DrivesCheckBox.Location = New System.Drawing.Point(12, 13)
        Me.DrivesCheckBox.Name = "uchk_unidades"
        Me.DrivesCheckBox.Size = New System.Drawing.Size(159, 20)
        Me.DrivesCheckBox.TabIndex = 69
        Me.DrivesCheckBox.Text = "Recuperación Directa"
        '
        'btn_ruta
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.CausesValidation = False
        Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(555, 45)
        Me.BrowseButton.Name = "btn_ruta"
        Me.BrowseButton.Size = New System.Drawing.Size(46, 23)
        Me.BrowseButton.TabIndex = 63
        Me.BrowseButton.TabStop = False
        Me.BrowseButton.Tag = "1"
        Me.BrowseButton.Text = ". . ."
        Me.BrowseButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 23)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Ruta Origen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'utxt_origen
        '
        Me.OriginPathEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OriginPathEditor.Location = New System.Drawing.Point(111, 45)
        Me.OriginPathEditor.Name = "utxt_origen"
        Me.OriginPathEditor.Size = New System.Drawing.Size(438, 22)
        Me.OriginPathEditor.TabIndex = 1
        '
        'ztecladotac
        '
        Me.TactileKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TactileKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TactileKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactileKeyboard.Location = New System.Drawing.Point(5, 286)
        Me.TactileKeyboard.Name = "ztecladotac"
        Me.TactileKeyboard.Size = New System.Drawing.Size(624, 249)
        Me.TactileKeyboard.TabIndex = 68
        Me.TactileKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TactileKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TactileKeyboard.zControlTexto = Nothing
        Me.TactileKeyboard.zCursores = False
        Me.TactileKeyboard.zEntradaTexto = True
        Me.TactileKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TactileKeyboard.zPosicionFija = True
        Me.TactileKeyboard.zTitulo = "Descripción Teclado"
        Me.TactileKeyboard.zVisualizarTitulo = False
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(28, 16)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(147, 35)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'btn_leer_datos
        '
        Me.ReadDataButton.Appearance = Appearance18
        Me.ReadDataButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadDataButton.ConHover = True
        Me.ReadDataButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadDataButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ReadDataButton.Image = Nothing
        Me.ReadDataButton.Location = New System.Drawing.Point(448, 16)
        Me.ReadDataButton.Name = "btn_leer_datos"
        Me.ReadDataButton.PressedAppearance = Appearance18
        Me.ReadDataButton.Size = New System.Drawing.Size(147, 35)
        Me.ReadDataButton.TabIndex = 6
        Me.ReadDataButton.Text = "LEER DATOS"
        Me.ReadDataButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadDataButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btn_ayuda
        '
        Me.HelpButton.Appearance = Appearance19
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(238, 16)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance19
        Me.HelpButton.Size = New System.Drawing.Size(147, 35)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RecoveryPanel)
        Me.Panel1.Location = New System.Drawing.Point(5, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(612, 80)
        Me.Panel1.TabIndex = 67
        '
        'PanelRecuperacionDirecta
        '
        Me.RecoveryPanel.Controls.Add(Me.DrivesCheckBox)
        Me.RecoveryPanel.Controls.Add(Me.Label2)
        Me.RecoveryPanel.Controls.Add(Me.BrowseButton)
        Me.RecoveryPanel.Controls.Add(Me.OriginPathEditor)
        Me.RecoveryPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.RecoveryPanel.Location = New System.Drawing.Point(0, 0)
        Me.RecoveryPanel.Name = "PanelRecuperacionDirecta"
        Me.RecoveryPanel.Size = New System.Drawing.Size(610, 77)
        Me.RecoveryPanel.TabIndex = 70
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(612, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Parámetros Comunicaciones"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelLog
        '
        Me.LogPanel.Controls.Add(Me.ProcessingLabel)
        Me.LogPanel.Controls.Add(Me.ViewDetailButton)
        Me.LogPanel.Location = New System.Drawing.Point(6, 114)
        Me.LogPanel.Name = "PanelLog"
        Me.LogPanel.Size = New System.Drawing.Size(611, 56)
        Me.LogPanel.TabIndex = 90
        '
        'lbl_procesando
        '
        Appearance20.BackColor = System.Drawing.Color.Black
        Appearance20.BackColor2 = System.Drawing.Color.Black
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.BorderColor = System.Drawing.Color.Transparent
        Appearance20.BorderColor3DBase = System.Drawing.Color.Red
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 12.0!
        Appearance20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance20.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance20
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProcessingLabel.Location = New System.Drawing.Point(0, 0)
        Me.ProcessingLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ProcessingLabel.Name = "lbl_procesando"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(513, 56)
        Me.ProcessingLabel.TabIndex = 67
        Me.ProcessingLabel.Text = "Procesando Datos..."
        '
        'BotonGrisVerRapport
        '
        Me.ViewDetailButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewDetailButton.ConFoco = False
        Me.ViewDetailButton.ConHover = True
        Me.ViewDetailButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.ViewDetailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewDetailButton.Letra = ""
        Me.ViewDetailButton.Location = New System.Drawing.Point(513, 0)
        Me.ViewDetailButton.Name = "BotonGrisVerRapport"
        Me.ViewDetailButton.Size = New System.Drawing.Size(98, 56)
        Me.ViewDetailButton.TabIndex = 68
        Me.ViewDetailButton.Text = "Ver Detalle"
        Me.ViewDetailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormRecibirDatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 242)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(637, 288)
        Me.Name = "FormRecibirDatos"
        Me.ShowInTaskbar = False
        Me.Text = "RECIBIR DATOS DE COMUNICACIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.OriginPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.RecoveryPanel.ResumeLayout(False)
        Me.RecoveryPanel.PerformLayout()
        Me.LogPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OriginPathEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadDataButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrivesCheckBox As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents TactileKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents RecoveryPanel As System.Windows.Forms.Panel
    Friend WithEvents LogPanel As System.Windows.Forms.Panel
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ViewDetailButton As CapaRecursos.BotonGris
End Class
