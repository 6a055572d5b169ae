<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnlockHandysForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance365 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim BloqueosActivos_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BloqueosActivos", -1)
        Dim Id_Handy As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id_Handy", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Cod_Salon As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Salon")
        Dim Mesa As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim Salon_Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Descripcion")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UnlockDataSet = New CapaDatos.DsDesbloquearHandys
        Me.ActiveBlocksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.BloqueosActivosTellaNoGrid = New CapaUtil.TellaNoGrid
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DisconnectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.UnlockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveBlocksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel.SuspendLayout()
        CType(Me.BloqueosActivosTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.RefreshButton)
        Me.PanelPie.Controls.Add(Me.DisconnectButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 292)
        Me.PanelPie.Size = New System.Drawing.Size(800, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(800, 361)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'UnlockDataSet
        '
        Me.UnlockDataSet.DataSetName = "DsDesbloquearHandys"
        Me.UnlockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ActiveBlocksBindingSource
        '
        Me.ActiveBlocksBindingSource.DataMember = "BloqueosActivos"
        Me.ActiveBlocksBindingSource.DataSource = Me.UnlockDataSet
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.Controls.Add(Me.BloqueosActivosTellaNoGrid)
        Me.GridPanel.Location = New System.Drawing.Point(12, 12)
        Me.GridPanel.Name = "Panel1"
        Me.GridPanel.Size = New System.Drawing.Size(776, 265)
        Me.GridPanel.TabIndex = 2
        '
        'BloqueosActivosTellaNoGrid
        '
        Me.BloqueosActivosTellaNoGrid.ArribaAbajo = False
        Me.BloqueosActivosTellaNoGrid.AsignarLayoutEdicion = False
        Me.BloqueosActivosTellaNoGrid.AsignarLayoutLectura = False
        Me.BloqueosActivosTellaNoGrid.BloquearEdicion = False
        Me.BloqueosActivosTellaNoGrid.DataSource = Me.ActiveBlocksBindingSource
        Appearance365.BackColor = System.Drawing.SystemColors.Window
        Appearance365.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance365.FontData.SizeInPoints = 15.75!
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Appearance = Appearance365
        Id_Handy.Header.Caption = "Handy"
        Id_Handy.Header.VisiblePosition = 0
        Id_Handy.Width = 195
        Cod_Salon.Header.VisiblePosition = 1
        Cod_Salon.Hidden = True
        Mesa.Header.VisiblePosition = 3
        Mesa.Width = 116
        Salon_Descripcion.Header.Caption = "Salón"
        Salon_Descripcion.Header.VisiblePosition = 2
        Salon_Descripcion.Width = 463
        BloqueosActivos_Band.Columns.AddRange(New Object() {Id_Handy, Cod_Salon, Mesa, Salon_Descripcion})
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.BandsSerializer.Add(BloqueosActivos_Band)
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendFirstCell
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance11
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BorderColor = System.Drawing.Color.Black
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Appearance16.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.CellAppearance = Appearance16
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.CellPadding = 0
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BorderColor = System.Drawing.Color.Black
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.BloqueosActivosTellaNoGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.BloqueosActivosTellaNoGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.BloqueosActivosTellaNoGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BloqueosActivosTellaNoGrid.Location = New System.Drawing.Point(0, 0)
        Me.BloqueosActivosTellaNoGrid.Margin = New System.Windows.Forms.Padding(6)
        Me.BloqueosActivosTellaNoGrid.Name = "BloqueosActivosTellaNoGrid"
        Me.BloqueosActivosTellaNoGrid.Size = New System.Drawing.Size(776, 250)
        Me.BloqueosActivosTellaNoGrid.TabIndex = 1
        '
        'RefreshButton
        '
        Me.RefreshButton.Appearance = Appearance14
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(318, 13)
        Me.RefreshButton.Name = "BtnActualizar"
        Me.RefreshButton.PressedAppearance = Appearance14
        Me.RefreshButton.Size = New System.Drawing.Size(162, 41)
        Me.RefreshButton.TabIndex = 70
        Me.RefreshButton.Text = "Actualizar"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DisconnectButton
        '
        Me.DisconnectButton.Appearance = Appearance5
        Me.DisconnectButton.BackColor = System.Drawing.Color.Transparent
        Me.DisconnectButton.ConHover = True
        Me.DisconnectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DisconnectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisconnectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.DisconnectButton.Image = Nothing
        Me.DisconnectButton.Location = New System.Drawing.Point(551, 13)
        Me.DisconnectButton.Name = "BtnDesbloquearSeleccion"
        Me.DisconnectButton.PressedAppearance = Appearance5
        Me.DisconnectButton.Size = New System.Drawing.Size(162, 41)
        Me.DisconnectButton.TabIndex = 69
        Me.DisconnectButton.Text = "Desconectar Selección"
        Me.DisconnectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DisconnectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance18
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(86, 13)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance18
        Me.ExitButton.Size = New System.Drawing.Size(162, 41)
        Me.ExitButton.TabIndex = 68
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'UnlockHandysForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 361)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "FormDesbloquearHandys"
        Me.Text = "DESCONEXIÓN DE HANDYS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.UnlockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveBlocksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel.ResumeLayout(False)
        CType(Me.BloqueosActivosTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UnlockDataSet As CapaDatos.DsDesbloquearHandys
    Friend WithEvents ActiveBlocksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents BloqueosActivosTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DisconnectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
End Class
