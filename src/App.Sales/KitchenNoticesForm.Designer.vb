<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class KitchenNoticesForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoticesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KitchenNoticesDataSet As CapaDatos.DsAvisosCocina
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents AllPrintersButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchNoticeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InputTextBox As TextBox
    Friend WithEvents SidePanel As Panel

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaImpresorasAuxiliares", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Monitor")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.SelectionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AllPrintersButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchNoticeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintersGrid = New CapaUtil.TellaNoGrid()
        Me.NoticesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KitchenNoticesDataSet = New CapaDatos.DsAvisosCocina()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.InputTextBox = New System.Windows.Forms.TextBox()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.PrintersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoticesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KitchenNoticesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SidePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.InputTextBox)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(905, 729)
        '
        'Panel1
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.Controls.Add(Me.SidePanel)
        Me.ContentPanel.Controls.Add(Me.PrintersGrid)
        Me.ContentPanel.Location = New System.Drawing.Point(12, 12)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(879, 368)
        Me.ContentPanel.TabIndex = 2
        '
        'Seleccion
        '
        Me.SelectionButton.Appearance = Appearance1
        Me.SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectionButton.ConHover = True
        Me.SelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectionButton.Image = Nothing
        Me.SelectionButton.Location = New System.Drawing.Point(26, 199)
        Me.SelectionButton.Name = "Seleccion"
        Me.SelectionButton.PressedAppearance = Appearance1
        Me.SelectionButton.Size = New System.Drawing.Size(156, 44)
        Me.SelectionButton.TabIndex = 71
        Me.SelectionButton.Text = "Impresoras Seleccionadas"
        Me.SelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Todas
        '
        Me.AllPrintersButton.Appearance = Appearance2
        Me.AllPrintersButton.BackColor = System.Drawing.Color.Transparent
        Me.AllPrintersButton.ConHover = True
        Me.AllPrintersButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllPrintersButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllPrintersButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AllPrintersButton.Image = Nothing
        Me.AllPrintersButton.Location = New System.Drawing.Point(26, 126)
        Me.AllPrintersButton.Name = "Todas"
        Me.AllPrintersButton.PressedAppearance = Appearance2
        Me.AllPrintersButton.Size = New System.Drawing.Size(156, 41)
        Me.AllPrintersButton.TabIndex = 70
        Me.AllPrintersButton.Text = "Todas las Impresoras"
        Me.AllPrintersButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllPrintersButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BuscarAviso
        '
        Me.SearchNoticeButton.Appearance = Appearance3
        Me.SearchNoticeButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchNoticeButton.ConHover = True
        Me.SearchNoticeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchNoticeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchNoticeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SearchNoticeButton.Image = Nothing
        Me.SearchNoticeButton.Location = New System.Drawing.Point(26, 53)
        Me.SearchNoticeButton.Name = "BuscarAviso"
        Me.SearchNoticeButton.PressedAppearance = Appearance3
        Me.SearchNoticeButton.Size = New System.Drawing.Size(156, 41)
        Me.SearchNoticeButton.TabIndex = 69
        Me.SearchNoticeButton.Text = "Buscar Aviso"
        Me.SearchNoticeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchNoticeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnSalir
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(26, 275)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(156, 41)
        Me.ExitButton.TabIndex = 68
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Grid
        '
        Me.PrintersGrid.ArribaAbajo = False
        Me.PrintersGrid.AsignarLayoutEdicion = False
        Me.PrintersGrid.AsignarLayoutLectura = False
        Me.PrintersGrid.BloquearEdicion = False
        Me.PrintersGrid.DataSource = Me.NoticesBindingSource
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance5.FontData.SizeInPoints = 15.75!
        Me.PrintersGrid.DisplayLayout.Appearance = Appearance5
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.PrintersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PrintersGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.PrintersGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.PrintersGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.PrintersGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.PrintersGrid.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PrintersGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.PrintersGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PrintersGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.PrintersGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.PrintersGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintersGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BorderColor = System.Drawing.Color.Black
        Me.PrintersGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.PrintersGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.PrintersGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.PrintersGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.PrintersGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.PrintersGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PrintersGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.PrintersGrid.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PrintersGrid.DisplayLayout.Override.CellAppearance = Appearance12
        Me.PrintersGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.PrintersGrid.DisplayLayout.Override.CellPadding = 0
        Me.PrintersGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.PrintersGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Appearance14.BackColor2 = System.Drawing.Color.SlateGray
        Appearance14.ForeColor = System.Drawing.Color.Black
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PrintersGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.PrintersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.PrintersGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.Color.Lavender
        Appearance15.BorderColor = System.Drawing.Color.Black
        Me.PrintersGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Me.PrintersGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.PrintersGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance16
        Me.PrintersGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PrintersGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PrintersGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PrintersGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.PrintersGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PrintersGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PrintersGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.PrintersGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PrintersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintersGrid.Location = New System.Drawing.Point(0, 0)
        Me.PrintersGrid.Margin = New System.Windows.Forms.Padding(6)
        Me.PrintersGrid.Name = "Grid"
        Me.PrintersGrid.Size = New System.Drawing.Size(667, 360)
        Me.PrintersGrid.TabIndex = 1
        '
        'BindingSource1
        '
        Me.NoticesBindingSource.DataMember = "VistaImpresorasAuxiliares"
        Me.NoticesBindingSource.DataSource = Me.KitchenNoticesDataSet
        '
        'DsAvisosCocina1
        '
        Me.KitchenNoticesDataSet.DataSetName = "DsAvisosCocina"
        Me.KitchenNoticesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Teclado
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(12, 417)
        Me.TouchKeyboard.Name = "Teclado"
        Me.TouchKeyboard.Size = New System.Drawing.Size(879, 308)
        Me.TouchKeyboard.TabIndex = 24
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'Texto
        '
        Me.InputTextBox.BackColor = System.Drawing.Color.Black
        Me.InputTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputTextBox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox.ForeColor = System.Drawing.Color.White
        Me.InputTextBox.Location = New System.Drawing.Point(12, 384)
        Me.InputTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.InputTextBox.Name = "Texto"
        Me.InputTextBox.Size = New System.Drawing.Size(879, 29)
        Me.InputTextBox.TabIndex = 25
        '
        'Panel2
        '
        Me.SidePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.SidePanel.Controls.Add(Me.SearchNoticeButton)
        Me.SidePanel.Controls.Add(Me.ExitButton)
        Me.SidePanel.Controls.Add(Me.SelectionButton)
        Me.SidePanel.Controls.Add(Me.AllPrintersButton)
        Me.SidePanel.Location = New System.Drawing.Point(669, 0)
        Me.SidePanel.Name = "Panel2"
        Me.SidePanel.Size = New System.Drawing.Size(209, 368)
        Me.SidePanel.TabIndex = 72
        '
        'FormListaAvisosCocina
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 729)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "FormListaAvisosCocina"
        Me.Text = "AVISOS COCINA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.PrintersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoticesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KitchenNoticesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SidePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PrintersGrid As CapaUtil.TellaNoGrid
End Class
