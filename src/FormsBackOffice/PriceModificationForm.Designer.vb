<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriceModificationForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required designer variable.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTModiPrec", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ApplyToProfilesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Pvp5Check = New CapaUtil.TellaNoEditorCheck()
        Me.Pvp4Check = New CapaUtil.TellaNoEditorCheck()
        Me.Pvp3Check = New CapaUtil.TellaNoEditorCheck()
        Me.Pvp2Check = New CapaUtil.TellaNoEditorCheck()
        Me.Pvp1Check = New CapaUtil.TellaNoEditorCheck()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StockDataSet = New CapaDatos_Stocks.DsStock()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ReadButton)
        Me.PanelPie.Controls.Add(Me.UpdateButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 339)
        Me.PanelPie.Size = New System.Drawing.Size(562, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(562, 408)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ApplyToProfilesCheck)
        Me.GroupBox1.Controls.Add(Me.Pvp5Check)
        Me.GroupBox1.Controls.Add(Me.Pvp4Check)
        Me.GroupBox1.Controls.Add(Me.Pvp3Check)
        Me.GroupBox1.Controls.Add(Me.Pvp2Check)
        Me.GroupBox1.Controls.Add(Me.Pvp1Check)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 92)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Aplicar a:"
        '
        'ApplyToProfilesCheck
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance29.FontData.BoldAsString = "True"
        Appearance29.FontData.Name = "Arial"
        Appearance29.FontData.SizeInPoints = 9.0!
        Me.ApplyToProfilesCheck.Appearance = Appearance29
        Me.ApplyToProfilesCheck.BackColor = System.Drawing.Color.Transparent
        Me.ApplyToProfilesCheck.BitAsociado = 0
        Me.ApplyToProfilesCheck.BloquearEdicion = False
        Me.ApplyToProfilesCheck.Location = New System.Drawing.Point(33, 63)
        Me.ApplyToProfilesCheck.Name = "chkPerfiles"
        Me.ApplyToProfilesCheck.Size = New System.Drawing.Size(138, 18)
        Me.ApplyToProfilesCheck.TabIndex = 5
        Me.ApplyToProfilesCheck.Text = "Actualizar Perfiles"
        '
        'Pvp5Check
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Pvp5Check.Appearance = Appearance1
        Me.Pvp5Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp5Check.BitAsociado = 0
        Me.Pvp5Check.BloquearEdicion = False
        Me.Pvp5Check.Location = New System.Drawing.Point(423, 35)
        Me.Pvp5Check.Name = "chkPVP5"
        Me.Pvp5Check.Size = New System.Drawing.Size(84, 18)
        Me.Pvp5Check.TabIndex = 4
        Me.Pvp5Check.Text = "P.V.P. 5"
        '
        'Pvp4Check
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Pvp4Check.Appearance = Appearance2
        Me.Pvp4Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp4Check.BitAsociado = 0
        Me.Pvp4Check.BloquearEdicion = False
        Me.Pvp4Check.Location = New System.Drawing.Point(328, 35)
        Me.Pvp4Check.Name = "chkPVP4"
        Me.Pvp4Check.Size = New System.Drawing.Size(79, 18)
        Me.Pvp4Check.TabIndex = 3
        Me.Pvp4Check.Text = "P.V.P. 4"
        '
        'Pvp3Check
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Pvp3Check.Appearance = Appearance3
        Me.Pvp3Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp3Check.BitAsociado = 0
        Me.Pvp3Check.BloquearEdicion = False
        Me.Pvp3Check.Location = New System.Drawing.Point(226, 35)
        Me.Pvp3Check.Name = "chkPVP3"
        Me.Pvp3Check.Size = New System.Drawing.Size(77, 18)
        Me.Pvp3Check.TabIndex = 2
        Me.Pvp3Check.Text = "P.V.P. 3"
        '
        'Pvp2Check
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Pvp2Check.Appearance = Appearance4
        Me.Pvp2Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp2Check.BitAsociado = 0
        Me.Pvp2Check.BloquearEdicion = False
        Me.Pvp2Check.Location = New System.Drawing.Point(127, 35)
        Me.Pvp2Check.Name = "chkPVP2"
        Me.Pvp2Check.Size = New System.Drawing.Size(76, 18)
        Me.Pvp2Check.TabIndex = 1
        Me.Pvp2Check.Text = "P.V.P. 2"
        '
        'Pvp1Check
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Pvp1Check.Appearance = Appearance5
        Me.Pvp1Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp1Check.BitAsociado = 0
        Me.Pvp1Check.BloquearEdicion = False
        Me.Pvp1Check.Location = New System.Drawing.Point(33, 35)
        Me.Pvp1Check.Name = "chkPVP1"
        Me.Pvp1Check.Size = New System.Drawing.Size(88, 18)
        Me.Pvp1Check.TabIndex = 0
        Me.Pvp1Check.Text = "P.V.P. 1"
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance30
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(24, 12)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance30
        Me.ExitButton.Size = New System.Drawing.Size(96, 43)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance31
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(128, 12)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance31
        Me.HelpButton.Size = New System.Drawing.Size(96, 42)
        Me.HelpButton.TabIndex = 3
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'UpdateButton
        '
        Me.UpdateButton.Appearance = Appearance32
        Me.UpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateButton.ConHover = True
        Me.UpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.UpdateButton.Image = Nothing
        Me.UpdateButton.Location = New System.Drawing.Point(440, 12)
        Me.UpdateButton.Name = "btnActualizar"
        Me.UpdateButton.PressedAppearance = Appearance32
        Me.UpdateButton.Size = New System.Drawing.Size(96, 43)
        Me.UpdateButton.TabIndex = 2
        Me.UpdateButton.Text = "ACTUALIZAR"
        Me.UpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'DeleteButton
        '
        Me.DeleteButton.Appearance = Appearance33
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(336, 12)
        Me.DeleteButton.Name = "btnBorrar"
        Me.DeleteButton.PressedAppearance = Appearance33
        Me.DeleteButton.Size = New System.Drawing.Size(96, 43)
        Me.DeleteButton.TabIndex = 1
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ReadButton
        '
        Me.ReadButton.Appearance = Appearance34
        Me.ReadButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadButton.ConHover = True
        Me.ReadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReadButton.Image = Nothing
        Me.ReadButton.Location = New System.Drawing.Point(232, 12)
        Me.ReadButton.Name = "btnLeer"
        Me.ReadButton.PressedAppearance = Appearance34
        Me.ReadButton.Size = New System.Drawing.Size(96, 42)
        Me.ReadButton.TabIndex = 0
        Me.ReadButton.Text = "LEER"
        Me.ReadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'StockDataSet
        '
        Me.StockDataSet.DataSetName = "DsStock"
        Me.StockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "DTModiPrec"
        Me.DataBindingSource.DataSource = Me.StockDataSet
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = True
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.DataBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 127
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 289
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance40.BackColor = System.Drawing.Color.Lavender
        Appearance40.BackColor2 = System.Drawing.Color.SlateGray
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.FontData.BoldAsString = "True"
        Appearance40.FontData.Name = "Arial"
        Appearance40.FontData.SizeInPoints = 9.0!
        Appearance40.ForeColor = System.Drawing.Color.Black
        Appearance40.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance40
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance37.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance37
        Appearance36.BackColor = System.Drawing.Color.Lavender
        Appearance36.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance36
        Appearance39.BackColor = System.Drawing.Color.Lavender
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance39
        Me.Grid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance38.BackColor = System.Drawing.Color.SlateGray
        Appearance38.FontData.BoldAsString = "True"
        Appearance38.FontData.Name = "Arial"
        Appearance38.FontData.SizeInPoints = 9.0!
        Appearance38.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance38
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid.Location = New System.Drawing.Point(8, 101)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(536, 220)
        Me.Grid.TabIndex = 69
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Grid)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(551, 327)
        Me.Panel1.TabIndex = 70
        '
        'PriceModificationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 408)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormModifPrecios"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN DE PRECIOS POR FICHERO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ApplyToProfilesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp5Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp4Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp3Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp1Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StockDataSet As CapaDatos_Stocks.DsStock
    Friend WithEvents DataBindingSource As BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
