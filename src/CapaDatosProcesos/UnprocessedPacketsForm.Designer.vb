<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnprocessedPacketsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PacketGrid_DisplayLayout_Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("InfoPaquete", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPaqueteResumen")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaGeneracion", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TerminalGeneracion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaNombrePaquete")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionError")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PaqueteConGestion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEmpresaRecepcion")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEmpresaDestino")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InfoPaquete_Resumen")
        Dim PacketGrid_DisplayLayout_Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("InfoPaquete_Resumen", 0)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPaquete")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreTabla")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalRegistros")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SummaryDataSet = New CapaDatos_Comunicaciones.DsResumenPaquete()
        Me.PacketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdPackageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PacketGrid = New CapaUtil.TellaNoGrid()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.ClearAllButton = New CapaRecursos.BotonNaranja()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SummaryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacketGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ClearAllButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 685)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 754)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        '
        'SummaryDataSet
        '
        Me.SummaryDataSet.DataSetName = "DsResumenPaquete"
        Me.SummaryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PacketBindingSource
        '
        Me.PacketBindingSource.DataMember = "InfoPaquete"
        Me.PacketBindingSource.DataSource = Me.SummaryDataSet
        '
        'SummaryBindingSource
        '
        Me.SummaryBindingSource.DataMember = "InfoPaquete_Resumen"
        Me.SummaryBindingSource.DataSource = Me.PacketBindingSource
        '
        'IdPackageColumn
        '
        Me.IdPackageColumn.DataPropertyName = "IdPaquete"
        Me.IdPackageColumn.HeaderText = "IdPaquete"
        Me.IdPackageColumn.Name = "DataGridViewTextBoxColumn1"
        '
        'PacketGrid
        '
        Me.PacketGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PacketGrid.ArribaAbajo = False
        Me.PacketGrid.AsignarLayoutEdicion = True
        Me.PacketGrid.AsignarLayoutLectura = True
        Me.PacketGrid.BloquearEdicion = False
        Me.PacketGrid.DataSource = Me.PacketBindingSource
        Me.PacketGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Recibido"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 74
        UltraGridColumn3.Header.Caption = "Terminal"
        UltraGridColumn3.Header.VisiblePosition = 4
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.Caption = "Fecha paquete"
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 95
        UltraGridColumn6.Header.Caption = "Mensaje"
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn7.Header.Caption = "Gestión"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.Caption = "Empresa"
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn9.Width = 65
        UltraGridColumn10.Header.VisiblePosition = 9
        PacketGrid_DisplayLayout_Band1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn13.Header.VisiblePosition = 2
        PacketGrid_DisplayLayout_Band2.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.PacketGrid.DisplayLayout.BandsSerializer.Add(PacketGrid_DisplayLayout_Band1)
        Me.PacketGrid.DisplayLayout.BandsSerializer.Add(PacketGrid_DisplayLayout_Band2)
        Me.PacketGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.PacketGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.PacketGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PacketGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PacketGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.PacketGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PacketGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.PacketGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.PacketGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.PacketGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.PacketGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.PacketGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.PacketGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PacketGrid.Location = New System.Drawing.Point(17, 15)
        Me.PacketGrid.Name = "InfoPaquetesGrid"
        Me.PacketGrid.Size = New System.Drawing.Size(930, 627)
        Me.PacketGrid.TabIndex = 8
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(634, 11)
        Me.ExitButton.Name = "BotonNaranjaSalir"
        Me.ExitButton.Size = New System.Drawing.Size(122, 45)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClearAllButton
        '
        Me.ClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllButton.ConHover = True
        Me.ClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearAllButton.Image = Nothing
        Me.ClearAllButton.Location = New System.Drawing.Point(231, 11)
        Me.ClearAllButton.Name = "BotonNaranjaBorrarTodo"
        Me.ClearAllButton.Size = New System.Drawing.Size(122, 45)
        Me.ClearAllButton.TabIndex = 2
        Me.ClearAllButton.Text = "Borrar todo"
        Me.ClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContentPanel
        '
        Me.ContentPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.Controls.Add(Me.PacketGrid)
        Me.ContentPanel.Location = New System.Drawing.Point(12, 12)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(964, 656)
        Me.ContentPanel.TabIndex = 9
        '
        'UnprocessedPacketsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 754)
        Me.Name = "FormContenidoPaquetesComu"
        Me.Text = "Paquetes no procesados"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.SummaryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacketGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SummaryDataSet As CapaDatos_Comunicaciones.DsResumenPaquete
    Friend WithEvents PacketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirstTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdPackageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents PacketGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ClearAllButton As CapaRecursos.BotonNaranja
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel

End Class
