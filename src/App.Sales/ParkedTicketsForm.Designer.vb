Partial Class ParkedTicketsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.FinishButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridTickets = New CapaUtil.TellaNoGrid()
        Me.AbortButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.GridTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AbortButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 481)
        Me.PanelPie.Size = New System.Drawing.Size(941, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(941, 550)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.FinishButton)
        Me.ContentPanel.Controls.Add(Me.ScrollDownButton)
        Me.ContentPanel.Controls.Add(Me.ScrollUpButton)
        Me.ContentPanel.Controls.Add(Me.HomeButton)
        Me.ContentPanel.Controls.Add(Me.GridTickets)
        Me.ContentPanel.Location = New System.Drawing.Point(9, 8)
        Me.ContentPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ContentPanel.Name = "Panel4"
        Me.ContentPanel.Size = New System.Drawing.Size(923, 467)
        Me.ContentPanel.TabIndex = 35
        '
        'FinishButton
        '
        Me.FinishButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinishButton.Appearance = Appearance1
        Me.FinishButton.BackColor = System.Drawing.Color.Transparent
        Me.FinishButton.ConHover = True
        Me.FinishButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FinishButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.FinishButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinishButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.FinishButton.Image = Nothing
        Me.FinishButton.Location = New System.Drawing.Point(854, 402)
        Me.FinishButton.Name = "BtnFin"
        Me.FinishButton.PressedAppearance = Appearance1
        Me.FinishButton.Size = New System.Drawing.Size(54, 54)
        Me.FinishButton.TabIndex = 62
        Me.FinishButton.Text = Nothing
        Me.FinishButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinishButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollDownButton.Appearance = Appearance2
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(854, 330)
        Me.ScrollDownButton.Name = "BtnDown"
        Me.ScrollDownButton.PressedAppearance = Appearance2
        Me.ScrollDownButton.Size = New System.Drawing.Size(54, 54)
        Me.ScrollDownButton.TabIndex = 61
        Me.ScrollDownButton.Text = Nothing
        Me.ScrollDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollUpButton.Appearance = Appearance3
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.ConHover = True
        Me.ScrollUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(854, 82)
        Me.ScrollUpButton.Name = "BtnUp"
        Me.ScrollUpButton.PressedAppearance = Appearance3
        Me.ScrollUpButton.Size = New System.Drawing.Size(54, 54)
        Me.ScrollUpButton.TabIndex = 60
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance4
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(854, 10)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance4
        Me.HomeButton.Size = New System.Drawing.Size(54, 54)
        Me.HomeButton.TabIndex = 59
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'GridTickets
        '
        Me.GridTickets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridTickets.ArribaAbajo = False
        Me.GridTickets.AsignarLayoutEdicion = False
        Me.GridTickets.AsignarLayoutLectura = False
        Me.GridTickets.BloquearEdicion = False
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.GridTickets.DisplayLayout.Appearance = Appearance5
        Me.GridTickets.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridTickets.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridTickets.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridTickets.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.GridTickets.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridTickets.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.GridTickets.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridTickets.DisplayLayout.GroupByBox.Hidden = True
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridTickets.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.GridTickets.DisplayLayout.MaxColScrollRegions = 1
        Me.GridTickets.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridTickets.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Me.GridTickets.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridTickets.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridTickets.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridTickets.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridTickets.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridTickets.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridTickets.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridTickets.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.GridTickets.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GridTickets.DisplayLayout.Override.CellAppearance = Appearance11
        Me.GridTickets.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GridTickets.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.GridTickets.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BackColor2 = System.Drawing.Color.SlateGray
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.GridTickets.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.GridTickets.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Me.GridTickets.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.Lavender
        Appearance15.BorderColor = System.Drawing.Color.Black
        Me.GridTickets.DisplayLayout.Override.RowAppearance = Appearance15
        Me.GridTickets.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridTickets.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridTickets.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridTickets.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridTickets.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridTickets.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.GridTickets.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridTickets.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridTickets.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridTickets.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTickets.Location = New System.Drawing.Point(13, 10)
        Me.GridTickets.Name = "GridTickets"
        Me.GridTickets.Size = New System.Drawing.Size(822, 446)
        Me.GridTickets.TabIndex = 53
        Me.GridTickets.Text = "UltraGrid1"
        '
        'AbortButton
        '
        Me.AbortButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AbortButton.Appearance = Appearance17
        Me.AbortButton.BackColor = System.Drawing.Color.Transparent
        Me.AbortButton.ConHover = True
        Me.AbortButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AbortButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbortButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.AbortButton.Image = Nothing
        Me.AbortButton.Location = New System.Drawing.Point(384, 11)
        Me.AbortButton.Name = "BtnCancelar"
        Me.AbortButton.PressedAppearance = Appearance17
        Me.AbortButton.Size = New System.Drawing.Size(137, 45)
        Me.AbortButton.TabIndex = 64
        Me.AbortButton.Text = "Cancelar"
        Me.AbortButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AbortButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'FormTpvTicketsAparcadosRelacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(941, 550)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvTicketsAparcadosRelacion"
        Me.ShowInTaskbar = False
        Me.Text = "RELACIÓN DE TICKETS APARCADOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.GridTickets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents FinishButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridTickets As CapaUtil.TellaNoGrid
    Friend WithEvents AbortButton As CapaUtil.TellaNoBotonSinFoco
End Class
