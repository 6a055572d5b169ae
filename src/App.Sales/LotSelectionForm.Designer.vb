<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LotSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.FinButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridLotes = New CapaUtil.TellaNoGrid()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticleLabel = New System.Windows.Forms.Label()
        Me.ShowLotsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.GridLotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ShowLotsButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 582)
        Me.PanelPie.Size = New System.Drawing.Size(560, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ArticleLabel)
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(560, 651)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticleLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel4
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.FinButton)
        Me.ContentPanel.Controls.Add(Me.DownButton)
        Me.ContentPanel.Controls.Add(Me.UpButton)
        Me.ContentPanel.Controls.Add(Me.StartButton)
        Me.ContentPanel.Controls.Add(Me.GridLotes)
        Me.ContentPanel.Location = New System.Drawing.Point(9, 39)
        Me.ContentPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ContentPanel.Name = "Panel4"
        Me.ContentPanel.Size = New System.Drawing.Size(542, 532)
        Me.ContentPanel.TabIndex = 35
        '
        'BtnLotesFin
        '
        Me.FinButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinButton.Appearance = Appearance1
        Me.FinButton.BackColor = System.Drawing.Color.Transparent
        Me.FinButton.ConHover = True
        Me.FinButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FinButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.FinButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.FinButton.Image = Nothing
        Me.FinButton.Location = New System.Drawing.Point(486, 475)
        Me.FinButton.Name = "BtnLotesFin"
        Me.FinButton.PressedAppearance = Appearance1
        Me.FinButton.Size = New System.Drawing.Size(44, 44)
        Me.FinButton.TabIndex = 62
        Me.FinButton.Text = Nothing
        Me.FinButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BtnLotesDown
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance2
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(486, 413)
        Me.DownButton.Name = "BtnLotesDown"
        Me.DownButton.PressedAppearance = Appearance2
        Me.DownButton.Size = New System.Drawing.Size(44, 44)
        Me.DownButton.TabIndex = 61
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnLotesUp
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance3
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(486, 76)
        Me.UpButton.Name = "BtnLotesUp"
        Me.UpButton.PressedAppearance = Appearance3
        Me.UpButton.Size = New System.Drawing.Size(44, 44)
        Me.UpButton.TabIndex = 60
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'BtnLotesInicio
        '
        Me.StartButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartButton.Appearance = Appearance5
        Me.StartButton.BackColor = System.Drawing.Color.Transparent
        Me.StartButton.ConHover = True
        Me.StartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.StartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.StartButton.Image = Nothing
        Me.StartButton.Location = New System.Drawing.Point(486, 14)
        Me.StartButton.Name = "BtnLotesInicio"
        Me.StartButton.PressedAppearance = Appearance5
        Me.StartButton.Size = New System.Drawing.Size(44, 44)
        Me.StartButton.TabIndex = 59
        Me.StartButton.Text = Nothing
        Me.StartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'GridLotes
        '
        Me.GridLotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLotes.ArribaAbajo = False
        Me.GridLotes.AsignarLayoutEdicion = False
        Me.GridLotes.AsignarLayoutLectura = False
        Me.GridLotes.BloquearEdicion = False
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.GridLotes.DisplayLayout.Appearance = Appearance6
        Me.GridLotes.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLotes.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLotes.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridLotes.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.GridLotes.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridLotes.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.GridLotes.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLotes.DisplayLayout.GroupByBox.Hidden = True
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridLotes.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.GridLotes.DisplayLayout.MaxColScrollRegions = 1
        Me.GridLotes.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLotes.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Me.GridLotes.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridLotes.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridLotes.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridLotes.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridLotes.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLotes.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLotes.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridLotes.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Me.GridLotes.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GridLotes.DisplayLayout.Override.CellAppearance = Appearance10
        Me.GridLotes.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GridLotes.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.GridLotes.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BackColor2 = System.Drawing.Color.SlateGray
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.GridLotes.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.GridLotes.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Me.GridLotes.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance22.BackColor = System.Drawing.Color.Lavender
        Appearance22.BorderColor = System.Drawing.Color.Black
        Me.GridLotes.DisplayLayout.Override.RowAppearance = Appearance22
        Me.GridLotes.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLotes.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridLotes.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLotes.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLotes.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridLotes.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
        Me.GridLotes.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.GridLotes.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridLotes.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridLotes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLotes.Location = New System.Drawing.Point(13, 14)
        Me.GridLotes.Name = "GridLotes"
        Me.GridLotes.Size = New System.Drawing.Size(466, 505)
        Me.GridLotes.TabIndex = 53
        Me.GridLotes.Text = "UltraGrid1"
        '
        'BtnCancelar
        '
        Me.CancelButton.Appearance = Appearance15
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(325, 11)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance15
        Me.CancelButton.Size = New System.Drawing.Size(137, 45)
        Me.CancelButton.TabIndex = 64
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'LblArticulo
        '
        Me.ArticleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.Location = New System.Drawing.Point(9, 6)
        Me.ArticleLabel.Name = "LblArticulo"
        Me.ArticleLabel.Size = New System.Drawing.Size(542, 24)
        Me.ArticleLabel.TabIndex = 69
        Me.ArticleLabel.Text = "Artículo"
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnVerLotesGastados
        '
        Me.ShowLotsButton.Appearance = Appearance16
        Me.ShowLotsButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowLotsButton.ConHover = True
        Me.ShowLotsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowLotsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowLotsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ShowLotsButton.Image = Nothing
        Me.ShowLotsButton.Location = New System.Drawing.Point(84, 11)
        Me.ShowLotsButton.Name = "BtnVerLotesGastados"
        Me.ShowLotsButton.PressedAppearance = Appearance16
        Me.ShowLotsButton.Size = New System.Drawing.Size(137, 45)
        Me.ShowLotsButton.TabIndex = 65
        Me.ShowLotsButton.Text = "Ver todos"
        Me.ShowLotsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowLotsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTpvLotesSeleccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 651)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvLotesSeleccion"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE LOTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.GridLotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContentPanel As Panel
    Friend WithEvents FinButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleLabel As Label
    Friend WithEvents ShowLotsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridLotes As CapaUtil.TellaNoGrid
End Class
