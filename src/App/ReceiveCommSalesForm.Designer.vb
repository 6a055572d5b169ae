<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ReceiveCommSalesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReceiveCommSalesForm))
        Me.DirectRecoveryCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.BrowsePathButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OriginPathEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReadDataButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ForceUpdateCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MinimizeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TimeoutLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReceptionTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.ScheduledReceptionCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CountdownTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ReceivedMessagesPanel = New System.Windows.Forms.Panel()
        Me.MessagesGrid = New CapaUtil.TellaNoGrid()
        Me.LogPanel = New System.Windows.Forms.Panel()
        Me.ViewDetailButton = New CapaRecursos.BotonGris()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.OriginPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.ReceptionTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReceivedMessagesPanel.SuspendLayout()
        CType(Me.MessagesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.MinimizeButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ReadDataButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 387)
        Me.PanelPie.Size = New System.Drawing.Size(635, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.LogPanel)
        Me.PanelPpal.Controls.Add(Me.ReceivedMessagesPanel)
        Me.PanelPpal.Controls.Add(Me.Panel3)
        Me.PanelPpal.Controls.Add(Me.Label3)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(635, 456)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ReceivedMessagesPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LogPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'DirectRecoveryCheck
        '
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.DirectRecoveryCheck.Appearance = Appearance1
        Me.DirectRecoveryCheck.Location = New System.Drawing.Point(9, 7)
        Me.DirectRecoveryCheck.Name = "uchk_unidades"
        Me.DirectRecoveryCheck.Size = New System.Drawing.Size(159, 20)
        Me.DirectRecoveryCheck.TabIndex = 69
        Me.DirectRecoveryCheck.Text = "Recuperación Directa"
        '
        'ProcessingLabel
        '
        Appearance2.BackColor = System.Drawing.Color.Black
        Appearance2.BackColor2 = System.Drawing.Color.Black
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.BorderAlpha = CType(1, Infragistics.Win.Alpha)
        Appearance2.BorderColor = System.Drawing.Color.Transparent
        Appearance2.BorderColor3DBase = System.Drawing.Color.Red
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance2
        Me.ProcessingLabel.BorderStyleInner = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.ProcessingLabel.BorderStyleOuter = CType(2, Infragistics.Win.UIElementBorderStyle)
        Me.ProcessingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProcessingLabel.Location = New System.Drawing.Point(0, 0)
        Me.ProcessingLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ProcessingLabel.Name = "lbl_procesando"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(526, 39)
        Me.ProcessingLabel.TabIndex = 67
        Me.ProcessingLabel.Text = "Procesando Datos..."
        '
        'BrowsePathButton
        '
        Me.BrowsePathButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowsePathButton.CausesValidation = False
        Me.BrowsePathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowsePathButton.Location = New System.Drawing.Point(560, 31)
        Me.BrowsePathButton.Name = "btn_ruta"
        Me.BrowsePathButton.Size = New System.Drawing.Size(46, 23)
        Me.BrowsePathButton.TabIndex = 63
        Me.BrowsePathButton.TabStop = False
        Me.BrowsePathButton.Tag = "1"
        Me.BrowsePathButton.Text = ". . ."
        Me.BrowsePathButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 23)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Ruta Origen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OriginPathEditor
        '
        Me.OriginPathEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OriginPathEditor.Location = New System.Drawing.Point(107, 31)
        Me.OriginPathEditor.Name = "utxt_origen"
        Me.OriginPathEditor.Size = New System.Drawing.Size(447, 22)
        Me.OriginPathEditor.TabIndex = 1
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
        Me.ExitButton.Location = New System.Drawing.Point(9, 16)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(149, 35)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ReadDataButton
        '
        Me.ReadDataButton.Appearance = Appearance4
        Me.ReadDataButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadDataButton.ConHover = True
        Me.ReadDataButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadDataButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ReadDataButton.Image = Nothing
        Me.ReadDataButton.Location = New System.Drawing.Point(474, 16)
        Me.ReadDataButton.Name = "btn_leer_datos"
        Me.ReadDataButton.PressedAppearance = Appearance4
        Me.ReadDataButton.Size = New System.Drawing.Size(149, 35)
        Me.ReadDataButton.TabIndex = 6
        Me.ReadDataButton.Text = "LEER DATOS"
        Me.ReadDataButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadDataButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance5
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(319, 16)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance5
        Me.HelpButton.Size = New System.Drawing.Size(149, 35)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.DirectRecoveryCheck)
        Me.Panel1.Controls.Add(Me.OriginPathEditor)
        Me.Panel1.Controls.Add(Me.BrowsePathButton)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(5, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 67)
        Me.Panel1.TabIndex = 67
        '
        'ForceUpdateCheck
        '
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.ForceUpdateCheck.Appearance = Appearance6
        Me.ForceUpdateCheck.Location = New System.Drawing.Point(179, 6)
        Me.ForceUpdateCheck.Name = "ForzarRecepcionDeDocumentosUltraCheckEditor"
        Me.ForceUpdateCheck.Size = New System.Drawing.Size(277, 20)
        Me.ForceUpdateCheck.TabIndex = 87
        Me.ForceUpdateCheck.Text = "Actualizar documentos existentes"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(624, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Parámetros Comunicaciones"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MinimizeButton
        '
        Me.MinimizeButton.Appearance = Appearance7
        Me.MinimizeButton.BackColor = System.Drawing.Color.Transparent
        Me.MinimizeButton.ConHover = True
        Me.MinimizeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MinimizeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.MinimizeButton.Image = Nothing
        Me.MinimizeButton.Location = New System.Drawing.Point(164, 16)
        Me.MinimizeButton.Name = "btn_minimizar"
        Me.MinimizeButton.PressedAppearance = Appearance7
        Me.MinimizeButton.Size = New System.Drawing.Size(149, 35)
        Me.MinimizeButton.TabIndex = 8
        Me.MinimizeButton.Text = "MINIMIZAR"
        Me.MinimizeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinimizeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TimeoutLabel)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.ReceptionTimeEditor)
        Me.Panel3.Controls.Add(Me.ScheduledReceptionCheck)
        Me.Panel3.Location = New System.Drawing.Point(5, 137)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(624, 74)
        Me.Panel3.TabIndex = 71
        '
        'TimeoutLabel
        '
        Me.TimeoutLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeoutLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeoutLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutLabel.ForeColor = System.Drawing.Color.Black
        Me.TimeoutLabel.Location = New System.Drawing.Point(449, 41)
        Me.TimeoutLabel.Name = "timeout"
        Me.TimeoutLabel.Size = New System.Drawing.Size(162, 23)
        Me.TimeoutLabel.TabIndex = 86
        Me.TimeoutLabel.Text = "00:00:00"
        Me.TimeoutLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(331, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 23)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Tiempo restante"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 23)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Hora aprox. de recepción"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReceptionTimeEditor
        '
        Me.ReceptionTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.ReceptionTimeEditor.Enabled = False
        Me.ReceptionTimeEditor.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceptionTimeEditor.Location = New System.Drawing.Point(241, 40)
        Me.ReceptionTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.ReceptionTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.ReceptionTimeEditor.Name = "hora"
        Me.ReceptionTimeEditor.Size = New System.Drawing.Size(57, 24)
        Me.ReceptionTimeEditor.TabIndex = 70
        '
        'ScheduledReceptionCheck
        '
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.ScheduledReceptionCheck.Appearance = Appearance8
        Me.ScheduledReceptionCheck.Location = New System.Drawing.Point(9, 7)
        Me.ScheduledReceptionCheck.Name = "uchk_activar_recepcionprog"
        Me.ScheduledReceptionCheck.Size = New System.Drawing.Size(237, 20)
        Me.ScheduledReceptionCheck.TabIndex = 69
        Me.ScheduledReceptionCheck.Text = "Activar Recepción Programada"
        '
        'CountdownTimer
        '
        Me.CountdownTimer.Interval = 1000
        '
        'ReceivedMessagesPanel
        '
        Me.ReceivedMessagesPanel.BackColor = System.Drawing.Color.White
        Me.ReceivedMessagesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReceivedMessagesPanel.Controls.Add(Me.MessagesGrid)
        Me.ReceivedMessagesPanel.Location = New System.Drawing.Point(5, 216)
        Me.ReceivedMessagesPanel.Name = "PanelMensajesRecibidos"
        Me.ReceivedMessagesPanel.Size = New System.Drawing.Size(624, 108)
        Me.ReceivedMessagesPanel.TabIndex = 88
        Me.ReceivedMessagesPanel.Visible = False
        '
        'MessagesGrid
        '
        Me.MessagesGrid.ArribaAbajo = False
        Me.MessagesGrid.AsignarLayoutEdicion = False
        Me.MessagesGrid.AsignarLayoutLectura = True
        Me.MessagesGrid.BloquearEdicion = False
        Me.MessagesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.MessagesGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.MessagesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MessagesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.MessagesGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Me.MessagesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.MessagesGrid.DisplayLayout.Override.SummaryDisplayArea = CType(16, Infragistics.Win.UltraWinGrid.SummaryDisplayAreas)
        Appearance13.BackColor = System.Drawing.Color.SlateGray
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.MessagesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance13
        Me.MessagesGrid.Location = New System.Drawing.Point(3, 3)
        Me.MessagesGrid.Name = "ug_mensajes"
        Me.MessagesGrid.Size = New System.Drawing.Size(616, 100)
        Me.MessagesGrid.TabIndex = 0
        '
        'LogPanel
        '
        Me.LogPanel.Controls.Add(Me.ProcessingLabel)
        Me.LogPanel.Controls.Add(Me.ViewDetailButton)
        Me.LogPanel.Location = New System.Drawing.Point(5, 327)
        Me.LogPanel.Name = "PanelLog"
        Me.LogPanel.Size = New System.Drawing.Size(624, 39)
        Me.LogPanel.TabIndex = 89
        '
        'ViewDetailButton
        '
        Me.ViewDetailButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewDetailButton.ConFoco = False
        Me.ViewDetailButton.ConHover = True
        Me.ViewDetailButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.ViewDetailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewDetailButton.Letra = ""
        Me.ViewDetailButton.Location = New System.Drawing.Point(526, 0)
        Me.ViewDetailButton.Name = "BotonGrisVerRapport"
        Me.ViewDetailButton.Size = New System.Drawing.Size(98, 39)
        Me.ViewDetailButton.TabIndex = 68
        Me.ViewDetailButton.Text = "Ver Detalle"
        Me.ViewDetailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ForceUpdateCheck)
        Me.Panel2.Location = New System.Drawing.Point(5, 99)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(624, 35)
        Me.Panel2.TabIndex = 90
        '
        'FormRecepcionTEC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 456)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FormRecepcionTEC"
        Me.Text = "RECIBIR VENTAS DE COMUNICACIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.OriginPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ReceptionTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReceivedMessagesPanel.ResumeLayout(False)
        CType(Me.MessagesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogPanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents OriginPathEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BrowsePathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadDataButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DirectRecoveryCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TimeoutLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ReceptionTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents ScheduledReceptionCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents CountdownTimer As Timer
    Friend WithEvents MinimizeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReceivedMessagesPanel As Panel
    Friend WithEvents ViewDetailButton As CapaRecursos.BotonGris
    Friend WithEvents LogPanel As Panel
    Friend WithEvents MessagesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ForceUpdateCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Panel2 As Panel
End Class
