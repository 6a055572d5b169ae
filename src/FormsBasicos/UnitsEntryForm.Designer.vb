<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitsEntryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DTD1_D2_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTD1_D2", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DTD1_D2_DTD2_D3")
        Dim DTD1_D2_DTD2_D3_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTD1_D2_DTD2_D3", 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NomD3")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.DataSet = New CapaDatos_Stocks.DsTyC
        Me.UnitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitsGrid = New CapaUtil.TellaNoGrid
        Me.CollapseAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExpandAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DeleteUnitsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EntryTypeLabel = New System.Windows.Forms.Label
        Me.EntryTypeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PluLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.UnitsLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CloseSalesButton = New CapaUtil.TellaNoBotonClick
        Me.ShowSalesButton = New CapaUtil.TellaNoBotonClick
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryTypeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.EntryTypeLabel)
        Me.PanelPie.Controls.Add(Me.EntryTypeOptions)
        Me.PanelPie.Controls.Add(Me.CollapseAllButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.ExpandAllButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.DeleteUnitsButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 536)
        Me.PanelPie.Size = New System.Drawing.Size(929, 102)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ShowSalesButton)
        Me.PanelPpal.Controls.Add(Me.CloseSalesButton)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Controls.Add(Me.WarningLabel)
        Me.PanelPpal.Controls.Add(Me.TitleLabel)
        Me.PanelPpal.Controls.Add(Me.UnitsLabel)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.PluLabel)
        Me.PanelPpal.Controls.Add(Me.UnitsGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(929, 638)
        Me.PanelPpal.Controls.SetChildIndex(Me.UnitsGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PluLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.UnitsLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TitleLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.WarningLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CloseSalesButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ShowSalesButton, 0)
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DsTyC"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitsBindingSource
        '
        Me.UnitsBindingSource.DataMember = "DTD1_D2"
        Me.UnitsBindingSource.DataSource = Me.DataSet
        '
        'UnitsGrid
        '
        Me.UnitsGrid.ArribaAbajo = False
        Me.UnitsGrid.AsignarLayoutEdicion = False
        Me.UnitsGrid.AsignarLayoutLectura = False
        Me.UnitsGrid.BloquearEdicion = False
        Me.UnitsGrid.DataSource = Me.UnitsBindingSource
        DTD1_D2_Band.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn1})
        UltraGridColumn2.Header.Fixed = True
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn1.Header.VisiblePosition = 1
        Me.UnitsGrid.DisplayLayout.BandsSerializer.Add(DTD1_D2_Band)
        DTD1_D2_DTD2_D3_Band.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn10})
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn10.Header.VisiblePosition = 2
        Me.UnitsGrid.DisplayLayout.BandsSerializer.Add(DTD1_D2_DTD2_D3_Band)
        Me.UnitsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.UnitsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsGrid.Location = New System.Drawing.Point(12, 51)
        Me.UnitsGrid.Name = "UG"
        Me.UnitsGrid.Size = New System.Drawing.Size(905, 454)
        Me.UnitsGrid.TabIndex = 1
        Me.UnitsGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'CollapseAllButton
        '
        Me.CollapseAllButton.Appearance = Appearance12
        Me.CollapseAllButton.BackColor = System.Drawing.Color.Transparent
        Me.CollapseAllButton.ConHover = True
        Me.CollapseAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollapseAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapseAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CollapseAllButton.Image = Nothing
        Me.CollapseAllButton.Location = New System.Drawing.Point(224, 53)
        Me.CollapseAllButton.Name = "btnContraerTodo"
        Me.CollapseAllButton.PressedAppearance = Appearance12
        Me.CollapseAllButton.Size = New System.Drawing.Size(70, 30)
        Me.CollapseAllButton.TabIndex = 76
        Me.CollapseAllButton.Text = "--"
        Me.CollapseAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollapseAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ExpandAllButton
        '
        Me.ExpandAllButton.Appearance = Appearance9
        Me.ExpandAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ExpandAllButton.ConHover = True
        Me.ExpandAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExpandAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpandAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExpandAllButton.Image = Nothing
        Me.ExpandAllButton.Location = New System.Drawing.Point(224, 17)
        Me.ExpandAllButton.Name = "btnExpandirTodo"
        Me.ExpandAllButton.PressedAppearance = Appearance9
        Me.ExpandAllButton.Size = New System.Drawing.Size(70, 30)
        Me.ExpandAllButton.TabIndex = 75
        Me.ExpandAllButton.Text = "++"
        Me.ExpandAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExpandAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'DeleteUnitsButton
        '
        Me.DeleteUnitsButton.Appearance = Appearance10
        Me.DeleteUnitsButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteUnitsButton.ConHover = True
        Me.DeleteUnitsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteUnitsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteUnitsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteUnitsButton.Image = Nothing
        Me.DeleteUnitsButton.Location = New System.Drawing.Point(317, 17)
        Me.DeleteUnitsButton.Name = "btnBorrarUds"
        Me.DeleteUnitsButton.PressedAppearance = Appearance10
        Me.DeleteUnitsButton.Size = New System.Drawing.Size(177, 66)
        Me.DeleteUnitsButton.TabIndex = 73
        Me.DeleteUnitsButton.Text = "BORRAR UNIDADES"
        Me.DeleteUnitsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteUnitsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'EntryTypeLabel
        '
        Me.EntryTypeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EntryTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EntryTypeLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTypeLabel.Location = New System.Drawing.Point(17, 10)
        Me.EntryTypeLabel.Name = "LabelTipoEntrada"
        Me.EntryTypeLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.EntryTypeLabel.Size = New System.Drawing.Size(177, 24)
        Me.EntryTypeLabel.TabIndex = 72
        Me.EntryTypeLabel.Text = "TIPO DE ENTRADA"
        Me.EntryTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EntryTypeOptions
        '
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.SizeInPoints = 12.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.EntryTypeOptions.Appearance = Appearance13
        Me.EntryTypeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.EntryTypeOptions.CheckedIndex = 0
        Me.EntryTypeOptions.ItemAppearance = Appearance8
        Me.EntryTypeOptions.ItemOrigin = New System.Drawing.Point(5, 0)
        ValueListItem2.DataValue = 0
        ValueListItem2.DisplayText = "Izquierda-Derecha"
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Arriba-Abajo"
        Me.EntryTypeOptions.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem2, ValueListItem1})
        Me.EntryTypeOptions.ItemSpacingVertical = 6
        Me.EntryTypeOptions.Location = New System.Drawing.Point(17, 36)
        Me.EntryTypeOptions.Name = "TipoDeEntrada"
        Me.EntryTypeOptions.Size = New System.Drawing.Size(176, 55)
        Me.EntryTypeOptions.TabIndex = 23
        Me.EntryTypeOptions.Text = "Izquierda-Derecha"
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance11
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(516, 17)
        Me.CancelButton.Name = "btnCancel"
        Me.CancelButton.PressedAppearance = Appearance11
        Me.CancelButton.Size = New System.Drawing.Size(177, 66)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(713, 17)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance7
        Me.AcceptButton.Size = New System.Drawing.Size(177, 66)
        Me.AcceptButton.TabIndex = 0
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PluLabel
        '
        Me.PluLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PluLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PluLabel.Location = New System.Drawing.Point(12, 9)
        Me.PluLabel.Name = "lblPLU"
        Me.PluLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PluLabel.Size = New System.Drawing.Size(395, 24)
        Me.PluLabel.TabIndex = 69
        Me.PluLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(425, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 15)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Uds."
        '
        'UnitsLabel
        '
        Me.UnitsLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnitsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.Location = New System.Drawing.Point(475, 10)
        Me.UnitsLabel.Name = "lblUds"
        Me.UnitsLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.UnitsLabel.Size = New System.Drawing.Size(88, 24)
        Me.UnitsLabel.TabIndex = 71
        Me.UnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(576, 10)
        Me.TitleLabel.Name = "lblTitulo"
        Me.TitleLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TitleLabel.Size = New System.Drawing.Size(340, 24)
        Me.TitleLabel.TabIndex = 72
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WarningLabel
        '
        Me.WarningLabel.BackColor = System.Drawing.Color.White
        Me.WarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarningLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel.Location = New System.Drawing.Point(11, 508)
        Me.WarningLabel.Name = "lblAviso"
        Me.WarningLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.WarningLabel.Size = New System.Drawing.Size(906, 24)
        Me.WarningLabel.TabIndex = 73
        Me.WarningLabel.Text = "EXISTEN UNIDADES POSITIVAS Y NEGATIVAS A LA VEZ"
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarningLabel.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(490, 263)
        Me.Label1.TabIndex = 77
        Me.Label1.Visible = False
        '
        'CloseSalesButton
        '
        Me.CloseSalesButton.CausesValidation = False
        Me.CloseSalesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseSalesButton.Image = My.Resources.Resources.yvf
        Me.CloseSalesButton.Location = New System.Drawing.Point(461, 377)
        Me.CloseSalesButton.Name = "CerrarVentas"
        Me.CloseSalesButton.Size = New System.Drawing.Size(30, 20)
        Me.CloseSalesButton.TabIndex = 431
        Me.CloseSalesButton.TabStop = False
        Me.CloseSalesButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CloseSalesButton.UseVisualStyleBackColor = True
        Me.CloseSalesButton.Visible = False
        '
        'ShowSalesButton
        '
        Me.ShowSalesButton.CausesValidation = False
        Me.ShowSalesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSalesButton.Location = New System.Drawing.Point(891, 510)
        Me.ShowSalesButton.Name = "Mostrarventas"
        Me.ShowSalesButton.Size = New System.Drawing.Size(35, 20)
        Me.ShowSalesButton.TabIndex = 432
        Me.ShowSalesButton.TabStop = False
        Me.ShowSalesButton.Text = "..."
        Me.ShowSalesButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ShowSalesButton.UseVisualStyleBackColor = True
        Me.ShowSalesButton.Visible = False
        '
        'UnitsEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(929, 638)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MinimumSize = New System.Drawing.Size(931, 679)
        Me.Name = "FormTyCEntradaUds"
        Me.Text = "ENTRADA DE UNIDADES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryTypeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet As CapaDatos_Stocks.DsTyC
    Friend WithEvents UnitsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitsGrid As CapaUtil.TellaNoGrid
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PluLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents EntryTypeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents EntryTypeLabel As System.Windows.Forms.Label
    Friend WithEvents DeleteUnitsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CollapseAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExpandAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As Label
    Friend WithEvents CloseSalesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShowSalesButton As CapaUtil.TellaNoBotonClick
End Class
