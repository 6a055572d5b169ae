<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ClientNumberingForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Numeracion_Clientes", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Inicial")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Final")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Numeracion_Clientes", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Inicial")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Final")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RangeLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumberingDataSet = New CapaDatos.DsNumeracionClientes()
        Me.NumberingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllowedClientsGrid = New CapaUtil.TellaNoGrid()
        Me.BlockedClientsGrid = New CapaUtil.TellaNoGrid()
        Me.ValidationErrors = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.NumberingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllowedClientsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockedClientsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValidationErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.KeyboardButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 391)
        Me.PanelPie.Size = New System.Drawing.Size(591, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(591, 460)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance1
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(298, 16)
        Me.KeyboardButton.Name = "btn_teclado"
        Me.KeyboardButton.PressedAppearance = Appearance1
        Me.KeyboardButton.Size = New System.Drawing.Size(133, 35)
        Me.KeyboardButton.TabIndex = 8
        Me.KeyboardButton.Text = "Activar Teclado"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(18, 16)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(133, 35)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance3
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(438, 16)
        Me.SaveButton.Name = "btn_grabar"
        Me.SaveButton.PressedAppearance = Appearance3
        Me.SaveButton.Size = New System.Drawing.Size(133, 35)
        Me.SaveButton.TabIndex = 6
        Me.SaveButton.Text = "GRABAR"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(158, 16)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(133, 35)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'RangeLabel
        '
        Me.RangeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RangeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RangeLabel.Location = New System.Drawing.Point(8, 8)
        Me.RangeLabel.Name = "LblFecha"
        Me.RangeLabel.Size = New System.Drawing.Size(270, 23)
        Me.RangeLabel.TabIndex = 68
        Me.RangeLabel.Text = "Rango de Creación de Clientes"
        Me.RangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(300, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 23)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Rango Excluido de Creación de Clientes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumberingDataSet
        '
        Me.NumberingDataSet.DataSetName = "DsNumeracionClientes"
        Me.NumberingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NumberingBindingSource
        '
        Me.NumberingBindingSource.DataMember = "Numeracion_Clientes"
        Me.NumberingBindingSource.DataSource = Me.NumberingDataSet
        '
        'AllowedClientsGrid
        '
        Me.AllowedClientsGrid.ArribaAbajo = False
        Me.AllowedClientsGrid.AsignarLayoutEdicion = False
        Me.AllowedClientsGrid.AsignarLayoutLectura = True
        Me.AllowedClientsGrid.BloquearEdicion = False
        Me.AllowedClientsGrid.DataSource = Me.NumberingBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 45
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 104
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 100
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.AllowedClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.AllowedClientsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.AllowedClientsGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.AllowedClientsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AllowedClientsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.AllowedClientsGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.AllowedClientsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.AllowedClientsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.AllowedClientsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
        Me.AllowedClientsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowedClientsGrid.Location = New System.Drawing.Point(8, 34)
        Me.AllowedClientsGrid.Name = "ug_permitidos"
        Me.AllowedClientsGrid.Size = New System.Drawing.Size(270, 335)
        Me.AllowedClientsGrid.TabIndex = 70
        '
        'BlockedClientsGrid
        '
        Me.BlockedClientsGrid.ArribaAbajo = False
        Me.BlockedClientsGrid.AsignarLayoutEdicion = False
        Me.BlockedClientsGrid.AsignarLayoutLectura = True
        Me.BlockedClientsGrid.BloquearEdicion = False
        Me.BlockedClientsGrid.DataSource = Me.NumberingBindingSource
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Width = 45
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn5.Width = 104
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn6.Width = 100
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.BlockedClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.BlockedClientsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BackColor2 = System.Drawing.Color.SlateGray
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Appearance10.ForeColor = System.Drawing.Color.Black
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BlockedClientsGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.BlockedClientsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BlockedClientsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.BlockedClientsGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Me.BlockedClientsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Me.BlockedClientsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance14.BackColor = System.Drawing.Color.SlateGray
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Appearance14.ForeColor = System.Drawing.Color.White
        Me.BlockedClientsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance14
        Me.BlockedClientsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedClientsGrid.Location = New System.Drawing.Point(300, 34)
        Me.BlockedClientsGrid.Name = "ug_bloqueados"
        Me.BlockedClientsGrid.Size = New System.Drawing.Size(270, 335)
        Me.BlockedClientsGrid.TabIndex = 71
        '
        'ValidationErrors
        '
        Me.ValidationErrors.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.RangeLabel)
        Me.Panel1.Controls.Add(Me.BlockedClientsGrid)
        Me.Panel1.Controls.Add(Me.AllowedClientsGrid)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(578, 377)
        Me.Panel1.TabIndex = 72
        '
        'ClientNumberingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(591, 460)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormNumeracionClientes"
        Me.ShowInTaskbar = False
        Me.Text = "NUMERACIÓN DE CLIENTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.NumberingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllowedClientsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockedClientsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValidationErrors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumberingDataSet As CapaDatos.DsNumeracionClientes
    Friend WithEvents NumberingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AllowedClientsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents BlockedClientsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ValidationErrors As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
