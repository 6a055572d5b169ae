<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckedListboxGridControl
    Inherits System.Windows.Forms.UserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents Bindings As System.Windows.Forms.BindingSource
    Friend WithEvents OptionsData As CapaDatos.DsGenericoCheckedListbox
    Friend WithEvents TitleEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents DeselectAllButton As CapaRecursos.BotonNaranja
    Friend WithEvents SelectAllButton As CapaRecursos.BotonNaranja

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Opciones", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccionado")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Opciones_SubOpciones")
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Opciones_SubOpciones", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodOpcionPadre")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccionado")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.Bindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsData = New CapaDatos.DsGenericoCheckedListbox()
        Me.TitleEditor = New CapaUtil.TellaNoEditorTexto()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.SelectAllButton = New CapaRecursos.BotonNaranja()
        Me.DeselectAllButton = New CapaRecursos.BotonNaranja()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.Bindings
        Appearance15.BackColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Appearance = Appearance15
        Me.Grid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.MinWidth = 20
        UltraGridColumn8.Width = 20
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridBand2.Indentation = 3
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 20
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn1})
        Appearance3.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        UltraGridBand1.Override.RowAppearance = Appearance3
        UltraGridBand1.Override.RowSpacingAfter = 0
        UltraGridBand1.Override.RowSpacingBefore = 0
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.InterBandSpacing = 2
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Grid.DisplayLayout.Override.CellPadding = 0
        Me.Grid.DisplayLayout.Override.CellSpacing = 0
        Me.Grid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance10
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid.DisplayLayout.RowConnectorColor = System.Drawing.Color.Empty
        Me.Grid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 28)
        Me.Grid.Margin = New System.Windows.Forms.Padding(0)
        Me.Grid.Name = "OpcionXTipoGrid"
        Me.Grid.Size = New System.Drawing.Size(299, 205)
        Me.Grid.TabIndex = 10
        '
        'Bindings
        '
        Me.Bindings.DataMember = "Opciones"
        Me.Bindings.DataSource = Me.OptionsData
        Me.Bindings.Filter = ""
        '
        'OptionsData
        '
        Me.OptionsData.DataSetName = "DsOpcionesDeEnvio"
        Me.OptionsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TitleEditor
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance11.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance11.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TitleEditor.Appearance = Appearance11
        Me.TitleEditor.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TitleEditor.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleEditor.Location = New System.Drawing.Point(37, 0)
        Me.TitleEditor.Margin = New System.Windows.Forms.Padding(0)
        Me.TitleEditor.Name = "LabelTitulo"
        Me.TitleEditor.ReadOnly = True
        Me.TitleEditor.Size = New System.Drawing.Size(225, 28)
        Me.TitleEditor.TabIndex = 11
        Me.TitleEditor.Text = "holaqueasas"
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.TitleEditor)
        Me.HeaderPanel.Controls.Add(Me.DeselectAllButton)
        Me.HeaderPanel.Controls.Add(Me.SelectAllButton)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Name = "PanelCabecera"
        Me.HeaderPanel.Size = New System.Drawing.Size(299, 28)
        Me.HeaderPanel.TabIndex = 12
        '
        'SelectAllButton
        '
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.ConHover = True
        Me.SelectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.SelectAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SelectAllButton.Image = Nothing
        Me.SelectAllButton.Location = New System.Drawing.Point(262, 0)
        Me.SelectAllButton.Name = "BotonNaranjaSeleccionarTodo"
        Me.SelectAllButton.Size = New System.Drawing.Size(37, 28)
        Me.SelectAllButton.TabIndex = 12
        Me.SelectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeselectAllButton
        '
        Me.DeselectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DeselectAllButton.ConHover = True
        Me.DeselectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeselectAllButton.Dock = System.Windows.Forms.DockStyle.Left
        Me.DeselectAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.DeselectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeselectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeselectAllButton.Image = Nothing
        Me.DeselectAllButton.Location = New System.Drawing.Point(0, 0)
        Me.DeselectAllButton.Name = "BotonNaranjaDesmarcarTodo"
        Me.DeselectAllButton.Size = New System.Drawing.Size(37, 28)
        Me.DeselectAllButton.TabIndex = 13
        Me.DeselectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckedListboxGridControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Name = "CtrlCheckedListboxGrid"
        Me.Size = New System.Drawing.Size(299, 233)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
