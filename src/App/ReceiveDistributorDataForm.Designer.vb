<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReceiveDistributorDataForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OriginPathEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadDataButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardPanel As CapaUtil.zTecladoTactil
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LogPanel As System.Windows.Forms.Panel
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DetailButton As CapaRecursos.BotonGris

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OriginPathEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.KeyboardPanel = New CapaUtil.zTecladoTactil()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReadDataButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.LogPanel = New System.Windows.Forms.Panel()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.DetailButton = New CapaRecursos.BotonGris()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.OriginPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.LogPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ReadDataButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 111)
        Me.PanelPie.Size = New System.Drawing.Size(635, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LogPanel)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(635, 180)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LogPanel, 0)
        '
        'btn_ruta
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.CausesValidation = False
        Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(564, 13)
        Me.BrowseButton.Name = "btn_ruta"
        Me.BrowseButton.Size = New System.Drawing.Size(46, 27)
        Me.BrowseButton.TabIndex = 63
        Me.BrowseButton.TabStop = False
        Me.BrowseButton.Tag = "1"
        Me.BrowseButton.Text = ". . ."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 27)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Ruta Origen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'utxt_origen
        '
        Me.OriginPathEditor.Location = New System.Drawing.Point(111, 13)
        Me.OriginPathEditor.Name = "utxt_origen"
        Me.OriginPathEditor.Size = New System.Drawing.Size(447, 27)
        Me.OriginPathEditor.TabIndex = 1
        '
        'ztecladotac
        '
        Me.KeyboardPanel.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPanel.Location = New System.Drawing.Point(5, 286)
        Me.KeyboardPanel.Name = "ztecladotac"
        Me.KeyboardPanel.Size = New System.Drawing.Size(624, 249)
        Me.KeyboardPanel.TabIndex = 68
        Me.KeyboardPanel.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardPanel.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardPanel.zControlTexto = Nothing
        Me.KeyboardPanel.zCursores = False
        Me.KeyboardPanel.zEntradaTexto = True
        Me.KeyboardPanel.zEnviarPulsacionToParentOwner = False
        Me.KeyboardPanel.zPosicionFija = True
        Me.KeyboardPanel.zTitulo = "Descripción Teclado"
        Me.KeyboardPanel.zVisualizarTitulo = False
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance5
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(17, 16)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(151, 35)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'btn_leer_datos
        '
        Me.ReadDataButton.Appearance = Appearance6
        Me.ReadDataButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadDataButton.ConHover = True
        Me.ReadDataButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadDataButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ReadDataButton.Image = Nothing
        Me.ReadDataButton.Location = New System.Drawing.Point(465, 16)
        Me.ReadDataButton.Name = "btn_leer_datos"
        Me.ReadDataButton.PressedAppearance = Appearance6
        Me.ReadDataButton.Size = New System.Drawing.Size(151, 35)
        Me.ReadDataButton.TabIndex = 6
        Me.ReadDataButton.Text = "Leer datos"
        Me.ReadDataButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadDataButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btn_ayuda
        '
        Me.HelpButton.Appearance = Appearance7
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(241, 16)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance7
        Me.HelpButton.Size = New System.Drawing.Size(151, 35)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.OriginPathEditor)
        Me.Panel1.Controls.Add(Me.BrowseButton)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 54)
        Me.Panel1.TabIndex = 67
        '
        'PanelLog
        '
        Me.LogPanel.Controls.Add(Me.ProcessingLabel)
        Me.LogPanel.Controls.Add(Me.DetailButton)
        Me.LogPanel.Location = New System.Drawing.Point(8, 66)
        Me.LogPanel.Name = "PanelLog"
        Me.LogPanel.Size = New System.Drawing.Size(624, 39)
        Me.LogPanel.TabIndex = 90
        '
        'lbl_procesando
        '
        Appearance1.BackColor = System.Drawing.Color.Black
        Appearance1.BackColor2 = System.Drawing.Color.Black
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.BorderColor3DBase = System.Drawing.Color.Red
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance1
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProcessingLabel.Location = New System.Drawing.Point(0, 0)
        Me.ProcessingLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ProcessingLabel.Name = "lbl_procesando"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(526, 39)
        Me.ProcessingLabel.TabIndex = 67
        Me.ProcessingLabel.Text = "Procesando Datos..."
        '
        'BotonGrisVerRapport
        '
        Me.DetailButton.BackColor = System.Drawing.Color.Transparent
        Me.DetailButton.ConFoco = False
        Me.DetailButton.ConHover = True
        Me.DetailButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.DetailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailButton.Letra = ""
        Me.DetailButton.Location = New System.Drawing.Point(526, 0)
        Me.DetailButton.Name = "BotonGrisVerRapport"
        Me.DetailButton.Size = New System.Drawing.Size(98, 39)
        Me.DetailButton.TabIndex = 68
        Me.DetailButton.Text = "Ver Detalle"
        Me.DetailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormRecibirDIST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 180)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormRecibirDIST"
        Me.ShowInTaskbar = False
        Me.Text = "RECIBIR DATOS DE DISTRIBUIDOR"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.OriginPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.LogPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
