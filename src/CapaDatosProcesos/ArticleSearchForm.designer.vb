<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ArrowsPanel = New System.Windows.Forms.Panel()
        Me.ArrowDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArrowUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.SearchLabel = New System.Windows.Forms.Label()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.KeyboardPanel = New CapaUtil.zTecladoTactil()
        Me.SampleSearchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ArrowsPanel.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SampleSearchButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 630)
        Me.PanelPie.Size = New System.Drawing.Size(719, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ArticlesGrid)
        Me.PanelPpal.Controls.Add(Me.ArrowsPanel)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Controls.Add(Me.SearchTextBox)
        Me.PanelPpal.Controls.Add(Me.SearchLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(719, 699)
        Me.PanelPpal.Controls.SetChildIndex(Me.SearchLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SearchTextBox, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArrowsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticlesGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel2
        '
        Me.ArrowsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArrowsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArrowsPanel.Controls.Add(Me.ArrowDownButton)
        Me.ArrowsPanel.Controls.Add(Me.ArrowUpButton)
        Me.ArrowsPanel.Location = New System.Drawing.Point(660, 5)
        Me.ArrowsPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.ArrowsPanel.Name = "Panel2"
        Me.ArrowsPanel.Size = New System.Drawing.Size(55, 322)
        Me.ArrowsPanel.TabIndex = 48
        '
        'FlechaArt2
        '
        Me.ArrowDownButton.Appearance = Appearance1
        Me.ArrowDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ArrowDownButton.ConHover = True
        Me.ArrowDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArrowDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ArrowDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.ArrowDownButton.Image = Nothing
        Me.ArrowDownButton.Location = New System.Drawing.Point(4, 271)
        Me.ArrowDownButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ArrowDownButton.Name = "FlechaArt2"
        Me.ArrowDownButton.PressedAppearance = Appearance1
        Me.ArrowDownButton.Size = New System.Drawing.Size(45, 45)
        Me.ArrowDownButton.TabIndex = 66
        Me.ArrowDownButton.Text = Nothing
        Me.ArrowDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArrowDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'FlechaArt1
        '
        Me.ArrowUpButton.Appearance = Appearance8
        Me.ArrowUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ArrowUpButton.ConHover = True
        Me.ArrowUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArrowUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ArrowUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.ArrowUpButton.Image = Nothing
        Me.ArrowUpButton.Location = New System.Drawing.Point(4, 4)
        Me.ArrowUpButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ArrowUpButton.Name = "FlechaArt1"
        Me.ArrowUpButton.PressedAppearance = Appearance8
        Me.ArrowUpButton.Size = New System.Drawing.Size(45, 45)
        Me.ArrowUpButton.TabIndex = 65
        Me.ArrowUpButton.Text = Nothing
        Me.ArrowUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArrowUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'Funcion2
        '
        Me.AcceptButton.Appearance = Appearance11
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.OK
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(546, 8)
        Me.AcceptButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AcceptButton.Name = "Funcion2"
        Me.AcceptButton.PressedAppearance = Appearance11
        Me.AcceptButton.Size = New System.Drawing.Size(159, 51)
        Me.AcceptButton.TabIndex = 73
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Funcion3
        '
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(12, 8)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ExitButton.Name = "Funcion3"
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(159, 51)
        Me.ExitButton.TabIndex = 72
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Texto
        '
        Me.SearchTextBox.BackColor = System.Drawing.Color.Black
        Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.ForeColor = System.Drawing.Color.White
        Me.SearchTextBox.Location = New System.Drawing.Point(283, 331)
        Me.SearchTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchTextBox.Name = "Texto"
        Me.SearchTextBox.Size = New System.Drawing.Size(433, 26)
        Me.SearchTextBox.TabIndex = 45
        '
        'Label2
        '
        Me.SearchLabel.BackColor = System.Drawing.Color.White
        Me.SearchLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchLabel.Location = New System.Drawing.Point(6, 331)
        Me.SearchLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SearchLabel.Name = "Label2"
        Me.SearchLabel.Size = New System.Drawing.Size(276, 26)
        Me.SearchLabel.TabIndex = 44
        Me.SearchLabel.Text = "TEXTO A BUSCAR"
        Me.SearchLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridArticulos
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = False
        Me.ArticlesGrid.AsignarLayoutLectura = False
        Me.ArticlesGrid.BloquearEdicion = False
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ArticlesGrid.DisplayLayout.Appearance = Appearance15
        Me.ArticlesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ArticlesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.ArticlesGrid.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ArticlesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.ArticlesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ArticlesGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ArticlesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.ArticlesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticlesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArticlesGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.SystemColors.Highlight
        Appearance21.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.ArticlesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ArticlesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ArticlesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ArticlesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ArticlesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.ArticlesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ArticlesGrid.DisplayLayout.Override.CellAppearance = Appearance23
        Me.ArticlesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ArticlesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.ArticlesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance25.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.ArticlesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ArticlesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        Appearance26.FontData.SizeInPoints = 9.0!
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance26
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Me.ArticlesGrid.DisplayLayout.Override.RowSizingArea = Infragistics.Win.UltraWinGrid.RowSizingArea.RowSelectorsOnly
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance27.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance27
        Me.ArticlesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.ArticlesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ArticlesGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance28
        Me.ArticlesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ArticlesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ArticlesGrid.Location = New System.Drawing.Point(6, 5)
        Me.ArticlesGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.ArticlesGrid.Name = "GridArticulos"
        Me.ArticlesGrid.Size = New System.Drawing.Size(651, 322)
        Me.ArticlesGrid.TabIndex = 72
        Me.ArticlesGrid.Text = "UltraGrid1"
        '
        'ZTecladoTactil1
        '
        Me.KeyboardPanel.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPanel.Location = New System.Drawing.Point(4, 362)
        Me.KeyboardPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.KeyboardPanel.Name = "ZTecladoTactil1"
        Me.KeyboardPanel.Size = New System.Drawing.Size(712, 265)
        Me.KeyboardPanel.TabIndex = 47
        Me.KeyboardPanel.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardPanel.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardPanel.zControlTexto = Me.SearchTextBox
        Me.KeyboardPanel.zCursores = True
        Me.KeyboardPanel.zEntradaTexto = False
        Me.KeyboardPanel.zEnviarPulsacionToParentOwner = False
        Me.KeyboardPanel.zPosicionFija = False
        Me.KeyboardPanel.zTitulo = "Descripción Teclado"
        Me.KeyboardPanel.zVisualizarTitulo = False
        '
        'BtnEjemplo
        '
        Me.SampleSearchButton.Appearance = Appearance3
        Me.SampleSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SampleSearchButton.ConHover = True
        Me.SampleSearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SampleSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SampleSearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SampleSearchButton.Image = Nothing
        Me.SampleSearchButton.Location = New System.Drawing.Point(279, 8)
        Me.SampleSearchButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SampleSearchButton.Name = "BtnEjemplo"
        Me.SampleSearchButton.PressedAppearance = Appearance3
        Me.SampleSearchButton.Size = New System.Drawing.Size(159, 51)
        Me.SampleSearchButton.TabIndex = 74
        Me.SampleSearchButton.Text = "Ejemplo Búsqueda Múltiple"
        Me.SampleSearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SampleSearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTpvBuscarPlusNombre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(719, 699)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1536, 1064)
        Me.Name = "FormTpvBuscarPlusNombre"
        Me.ShowInTaskbar = False
        Me.Text = "BÚSQUEDA DE ARTÍCULOS POR NOMBRE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ArrowsPanel.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ArrowsPanel As System.Windows.Forms.Panel
    Friend WithEvents ArrowDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArrowUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardPanel As CapaUtil.zTecladoTactil
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchLabel As System.Windows.Forms.Label
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SampleSearchButton As CapaUtil.TellaNoBotonSinFoco
End Class
