<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FusionCortesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MergeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SearchStartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchEndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaption As Label
    Friend WithEvents DateGroupBox As GroupBox
    Friend WithEvents SourceTerminalField As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label2 As Label
    Friend WithEvents ConnectionsCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MergeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartDateCaption = New System.Windows.Forms.Label()
        Me.ConnectionsCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SourceTerminalField = New CapaUtil.TellaNoLabelAsociado()
        Me.DateGroupBox = New System.Windows.Forms.GroupBox()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.SearchStartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchEndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ForceReceptionCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ConnectionsCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.MergeButton)
        Me.PanelPie.Controls.Add(Me.SendingLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 179)
        Me.PanelPie.Size = New System.Drawing.Size(602, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.DateGroupBox)
        Me.PanelPpal.Size = New System.Drawing.Size(602, 248)
        Me.PanelPpal.Controls.SetChildIndex(Me.DateGroupBox, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CType(3, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(113, 36)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'MergeButton
        '
        Me.MergeButton.Appearance = Appearance2
        Me.MergeButton.BackColor = System.Drawing.Color.Transparent
        Me.MergeButton.ConHover = True
        Me.MergeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MergeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MergeButton.Icono = CType(1, CapaRecursos.BotonNaranja.IconoBoton)
        Me.MergeButton.Image = Nothing
        Me.MergeButton.Location = New System.Drawing.Point(451, 15)
        Me.MergeButton.Name = "btn_enviar"
        Me.MergeButton.PressedAppearance = Appearance2
        Me.MergeButton.Size = New System.Drawing.Size(129, 36)
        Me.MergeButton.TabIndex = 6
        Me.MergeButton.Text = "FUSIONAR"
        Me.MergeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MergeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CType(4, CapaRecursos.BotonNaranja.IconoBoton)
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(237, 15)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(129, 36)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendingLabel
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Appearance6.BackColor2 = System.Drawing.Color.Transparent
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.BorderColor = System.Drawing.Color.Transparent
        Appearance6.BorderColor3DBase = System.Drawing.Color.Red
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 12.0!
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance6
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SendingLabel.Location = New System.Drawing.Point(22, 19)
        Me.SendingLabel.Name = "lbl_envio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(561, 27)
        Me.SendingLabel.TabIndex = 65
        Me.SendingLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 23)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Terminal de Origen"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(354, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateCaption
        '
        Me.StartDateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaption.Location = New System.Drawing.Point(7, 9)
        Me.StartDateCaption.Name = "LblFecha"
        Me.StartDateCaption.Size = New System.Drawing.Size(79, 23)
        Me.StartDateCaption.TabIndex = 80
        Me.StartDateCaption.Text = "Fecha Inicial"
        Me.StartDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConnectionsCombo
        '
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.ConnectionsCombo.Appearance = Appearance7
        Me.ConnectionsCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ConnectionsCombo.DisplayLayout.Appearance = Appearance8
        Me.ConnectionsCombo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.Header.Caption = "Descripción"
        Me.ConnectionsCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ConnectionsCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ConnectionsCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.ConnectionsCombo.DisplayLayout.GroupByBox.Appearance = Appearance9
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ConnectionsCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.ConnectionsCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ConnectionsCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.ConnectionsCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.ConnectionsCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ConnectionsCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance4.BackColor = System.Drawing.SystemColors.Highlight
        Appearance4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ConnectionsCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.ConnectionsCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ConnectionsCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.ConnectionsCombo.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Appearance16.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ConnectionsCombo.DisplayLayout.Override.CellAppearance = Appearance16
        Me.ConnectionsCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ConnectionsCombo.DisplayLayout.Override.CellPadding = 0
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.ConnectionsCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ConnectionsCombo.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.ConnectionsCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ConnectionsCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.ConnectionsCombo.DisplayLayout.Override.RowAppearance = Appearance12
        Me.ConnectionsCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ConnectionsCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance10
        Me.ConnectionsCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ConnectionsCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ConnectionsCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ConnectionsCombo.DisplayMember = ""
        Me.ConnectionsCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ConnectionsCombo.Location = New System.Drawing.Point(134, 43)
        Me.ConnectionsCombo.Name = "uc_conexionesDis"
        Me.ConnectionsCombo.Size = New System.Drawing.Size(443, 23)
        Me.ConnectionsCombo.TabIndex = 426
        Me.ConnectionsCombo.ValueMember = ""
        Me.ConnectionsCombo.Visible = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 23)
        Me.Label2.TabIndex = 425
        Me.Label2.Text = "Ruta Destino"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'SourceTerminalField
        '
        Me.SourceTerminalField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SourceTerminalField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SourceTerminalField.Cfg01_ControlEnlace = Nothing
        Me.SourceTerminalField.cfg02_TablaLectura = Nothing
        Me.SourceTerminalField.cfg03_ColumnaLectura = Nothing
        Me.SourceTerminalField.cfg04_ColumnaMostrar = Nothing
        Me.SourceTerminalField.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceTerminalField.Location = New System.Drawing.Point(134, 9)
        Me.SourceTerminalField.Name = "utxt_terminal"
        Me.SourceTerminalField.Size = New System.Drawing.Size(443, 23)
        Me.SourceTerminalField.TabIndex = 92
        Me.SourceTerminalField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SourceTerminalField.UseMnemonic = False
        '
        'DateGroupBox
        '
        Me.DateGroupBox.Location = New System.Drawing.Point(14, 231)
        Me.DateGroupBox.Name = "gp_fecha"
        Me.DateGroupBox.Size = New System.Drawing.Size(582, 64)
        Me.DateGroupBox.TabIndex = 91
        Me.DateGroupBox.TabStop = False
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(92, 9)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 81
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchStartDateButton
        '
        Me.SearchStartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchStartDateButton.CausesValidation = False
        Me.SearchStartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchStartDateButton.Location = New System.Drawing.Point(529, 8)
        Me.SearchStartDateButton.Name = "BuscarFec2"
        Me.SearchStartDateButton.Size = New System.Drawing.Size(46, 23)
        Me.SearchStartDateButton.TabIndex = 83
        Me.SearchStartDateButton.TabStop = False
        Me.SearchStartDateButton.Tag = "2"
        Me.SearchStartDateButton.Text = ". . ."
        Me.SearchStartDateButton.UseVisualStyleBackColor = True
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(439, 8)
        Me.EndDateLabel.Name = "FechaFinal"
        Me.EndDateLabel.Size = New System.Drawing.Size(84, 23)
        Me.EndDateLabel.TabIndex = 85
        Me.EndDateLabel.Text = "99/99/9999"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = "99/99/9999"
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchEndDateButton
        '
        Me.SearchEndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchEndDateButton.CausesValidation = False
        Me.SearchEndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEndDateButton.Location = New System.Drawing.Point(182, 9)
        Me.SearchEndDateButton.Name = "BuscarFec1"
        Me.SearchEndDateButton.Size = New System.Drawing.Size(46, 23)
        Me.SearchEndDateButton.TabIndex = 82
        Me.SearchEndDateButton.TabStop = False
        Me.SearchEndDateButton.Tag = "1"
        Me.SearchEndDateButton.Text = ". . ."
        Me.SearchEndDateButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ConnectionsCombo)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.SourceTerminalField)
        Me.Panel1.Location = New System.Drawing.Point(8, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(586, 76)
        Me.Panel1.TabIndex = 92
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.ForceReceptionCheck)
        Me.Panel2.Controls.Add(Me.FechaInicial)
        Me.Panel2.Controls.Add(Me.SearchStartDateButton)
        Me.Panel2.Controls.Add(Me.StartDateCaption)
        Me.Panel2.Controls.Add(Me.SearchEndDateButton)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.EndDateLabel)
        Me.Panel2.Location = New System.Drawing.Point(8, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(586, 78)
        Me.Panel2.TabIndex = 93
        '
        'ForceReceptionCheck
        '
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.ForceReceptionCheck.Appearance = Appearance18
        Me.ForceReceptionCheck.Location = New System.Drawing.Point(155, 46)
        Me.ForceReceptionCheck.Name = "ForzarRecepcionDeDocumentosUltraCheckEditor"
        Me.ForceReceptionCheck.Size = New System.Drawing.Size(277, 20)
        Me.ForceReceptionCheck.TabIndex = 427
        Me.ForceReceptionCheck.Text = "Actualizar documentos existentes"
        '
        'FusionCortesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 248)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormFusionXCortes"
        Me.ShowInTaskbar = False
        Me.Text = "FUSIÓN POR CORTES DE RED"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ConnectionsCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ForceReceptionCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
