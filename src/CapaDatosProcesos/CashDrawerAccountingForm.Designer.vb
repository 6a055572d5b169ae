<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashDrawerAccountingForm

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ArqueoDinero", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorMoneda")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripMoneda")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenUds")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FondoCaja")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobrar")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagar")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CashInfoDataSet = New CapaDatos.DsInfoDinero()
        Me.CashBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultsGrid = New CapaUtil.TellaNoGrid()
        Me.BackgroundPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.DrawerErrorLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.ViewAccountingButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendToStackerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UtilitiesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefillButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EnteredLabel = New System.Windows.Forms.Label()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmptyStackerCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DrawerWarningLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.CancelEntryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CashInfoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.EmptyStackerCheck)
        Me.PanelPpal.Controls.Add(Me.ViewAccountingButton)
        Me.PanelPpal.Controls.Add(Me.SendToStackerButton)
        Me.PanelPpal.Controls.Add(Me.CancelEntryButton)
        Me.PanelPpal.Controls.Add(Me.UtilitiesButton)
        Me.PanelPpal.Controls.Add(Me.RefillButton)
        Me.PanelPpal.Controls.Add(Me.EnteredLabel)
        Me.PanelPpal.Controls.Add(Me.TotalLabel)
        Me.PanelPpal.Controls.Add(Me.ExitButton)
        Me.PanelPpal.Controls.Add(Me.DrawerWarningLabel)
        Me.PanelPpal.Controls.Add(Me.ResultsGrid)
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(737, 607)
        '
        'CashInfoDataSet
        '
        Me.CashInfoDataSet.DataSetName = "DsInfoDinero"
        Me.CashInfoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CashBindingSource
        '
        Me.CashBindingSource.DataMember = "ArqueoDinero"
        Me.CashBindingSource.DataSource = Me.CashInfoDataSet
        '
        'ResultsGrid
        '
        Me.ResultsGrid.ArribaAbajo = False
        Me.ResultsGrid.AsignarLayoutEdicion = False
        Me.ResultsGrid.AsignarLayoutLectura = False
        Me.ResultsGrid.BloquearEdicion = False
        Me.ResultsGrid.DataSource = Me.CashBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 64
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 77
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 75
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 68
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 85
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ResultsGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.Location = New System.Drawing.Point(20, 17)
        Me.ResultsGrid.Name = "UG"
        Me.ResultsGrid.Size = New System.Drawing.Size(446, 483)
        Me.ResultsGrid.TabIndex = 188
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BackgroundPanel.ColorDegradado1 = System.Drawing.Color.White
        Me.BackgroundPanel.ColorDegradado2 = System.Drawing.Color.White
        Me.BackgroundPanel.Controls.Add(Me.DrawerErrorLabel)
        Me.BackgroundPanel.Location = New System.Drawing.Point(6, 5)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(724, 596)
        Me.BackgroundPanel.TabIndex = 202
        Me.BackgroundPanel.TamanyoBorde = 2
        '
        'DrawerErrorLabel
        '
        Me.DrawerErrorLabel.Activo = False
        Me.DrawerErrorLabel.BackColor = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawerErrorLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerErrorLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerErrorLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerErrorLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.Intervalo = 500R
        Me.DrawerErrorLabel.Location = New System.Drawing.Point(246, 513)
        Me.DrawerErrorLabel.Name = "LblErrorCajon"
        Me.DrawerErrorLabel.Size = New System.Drawing.Size(212, 66)
        Me.DrawerErrorLabel.TabIndex = 184
        Me.DrawerErrorLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.DrawerErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerErrorLabel.Visible = False
        '
        'ViewAccountingButton
        '
        Me.ViewAccountingButton.Appearance = Appearance7
        Me.ViewAccountingButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewAccountingButton.ConHover = True
        Me.ViewAccountingButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ViewAccountingButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ViewAccountingButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewAccountingButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.ViewAccountingButton.Image = Nothing
        Me.ViewAccountingButton.Location = New System.Drawing.Point(494, 254)
        Me.ViewAccountingButton.Name = "cmdVerContabilidad"
        Me.ViewAccountingButton.PressedAppearance = Appearance7
        Me.ViewAccountingButton.Size = New System.Drawing.Size(220, 45)
        Me.ViewAccountingButton.TabIndex = 204
        Me.ViewAccountingButton.Text = "VER CONTABILIDAD"
        Me.ViewAccountingButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewAccountingButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SendToStackerButton
        '
        Me.SendToStackerButton.Appearance = Appearance1
        Me.SendToStackerButton.BackColor = System.Drawing.Color.Transparent
        Me.SendToStackerButton.ConHover = True
        Me.SendToStackerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendToStackerButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.SendToStackerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendToStackerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.SendToStackerButton.Image = Nothing
        Me.SendToStackerButton.Location = New System.Drawing.Point(494, 130)
        Me.SendToStackerButton.Name = "cmdEnviarStacker"
        Me.SendToStackerButton.PressedAppearance = Appearance1
        Me.SendToStackerButton.Size = New System.Drawing.Size(220, 45)
        Me.SendToStackerButton.TabIndex = 203
        Me.SendToStackerButton.Text = "VACIAR AL SOBRANTE"
        Me.SendToStackerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendToStackerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UtilitiesButton
        '
        Me.UtilitiesButton.Appearance = Appearance2
        Me.UtilitiesButton.BackColor = System.Drawing.Color.Transparent
        Me.UtilitiesButton.ConHover = True
        Me.UtilitiesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UtilitiesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UtilitiesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilitiesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.UtilitiesButton.Image = Nothing
        Me.UtilitiesButton.Location = New System.Drawing.Point(494, 316)
        Me.UtilitiesButton.Name = "cmdUtilidades"
        Me.UtilitiesButton.PressedAppearance = Appearance2
        Me.UtilitiesButton.Size = New System.Drawing.Size(220, 45)
        Me.UtilitiesButton.TabIndex = 187
        Me.UtilitiesButton.Text = "UTILIDADES"
        Me.UtilitiesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UtilitiesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'RefillButton
        '
        Me.RefillButton.Appearance = Appearance3
        Me.RefillButton.BackColor = System.Drawing.Color.Transparent
        Me.RefillButton.ConHover = True
        Me.RefillButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefillButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.RefillButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefillButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.RefillButton.Image = Nothing
        Me.RefillButton.Location = New System.Drawing.Point(494, 192)
        Me.RefillButton.Name = "cmdRecargarCentimos"
        Me.RefillButton.PressedAppearance = Appearance3
        Me.RefillButton.Size = New System.Drawing.Size(220, 45)
        Me.RefillButton.TabIndex = 201
        Me.RefillButton.Text = "RECARGA INTERNA"
        Me.RefillButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefillButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'EnteredLabel
        '
        Me.EnteredLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnteredLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnteredLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnteredLabel.Location = New System.Drawing.Point(523, 30)
        Me.EnteredLabel.Name = "Label3"
        Me.EnteredLabel.Size = New System.Drawing.Size(166, 36)
        Me.EnteredLabel.TabIndex = 191
        Me.EnteredLabel.Text = "ENTRADO"
        Me.EnteredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(523, 65)
        Me.TotalLabel.Name = "LblTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(166, 44)
        Me.TotalLabel.TabIndex = 192
        Me.TotalLabel.Text = "88888,00 €"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalLabel.VerMoneda = True
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(494, 536)
        Me.ExitButton.Name = "BtnAceptar"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(220, 45)
        Me.ExitButton.TabIndex = 182
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmptyStackerCheck
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 12.0!
        Me.EmptyStackerCheck.Appearance = Appearance6
        Me.EmptyStackerCheck.BackColor = System.Drawing.Color.Transparent
        Me.EmptyStackerCheck.BitAsociado = 0
        Me.EmptyStackerCheck.BloquearEdicion = False
        Me.EmptyStackerCheck.Location = New System.Drawing.Point(494, 476)
        Me.EmptyStackerCheck.Name = "CheckVaciarStacker"
        Me.EmptyStackerCheck.Size = New System.Drawing.Size(220, 35)
        Me.EmptyStackerCheck.TabIndex = 202
        Me.EmptyStackerCheck.Text = "Vaciar Sobrante al Salir"
        '
        'DrawerWarningLabel
        '
        Me.DrawerWarningLabel.Activo = False
        Me.DrawerWarningLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerWarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawerWarningLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerWarningLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerWarningLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerWarningLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.Intervalo = 500R
        Me.DrawerWarningLabel.Location = New System.Drawing.Point(20, 518)
        Me.DrawerWarningLabel.Name = "LblAvisoCajon"
        Me.DrawerWarningLabel.Size = New System.Drawing.Size(212, 66)
        Me.DrawerWarningLabel.TabIndex = 183
        Me.DrawerWarningLabel.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.DrawerWarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerWarningLabel.Visible = False
        '
        'CancelEntryButton
        '
        Me.CancelEntryButton.Appearance = Appearance5
        Me.CancelEntryButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelEntryButton.ConHover = True
        Me.CancelEntryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelEntryButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.CancelEntryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelEntryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.CancelEntryButton.Image = Nothing
        Me.CancelEntryButton.Location = New System.Drawing.Point(494, 374)
        Me.CancelEntryButton.Name = "cmdCancelarEntradaDinero"
        Me.CancelEntryButton.PressedAppearance = Appearance5
        Me.CancelEntryButton.Size = New System.Drawing.Size(220, 45)
        Me.CancelEntryButton.TabIndex = 203
        Me.CancelEntryButton.Text = "CANCELAR ENTRADA DE DINERO"
        Me.CancelEntryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelEntryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CashDrawerAccountingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 607)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCajonAutomaticoContabilidad"
        Me.Text = "CONTABILIDAD DEL CAJÓN AUTOMÁTICO"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.CashInfoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrawerErrorLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents DrawerWarningLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents UtilitiesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CashInfoDataSet As CapaDatos.DsInfoDinero
    Friend WithEvents CashBindingSource As BindingSource
    Friend WithEvents ResultsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents RefillButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackgroundPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EnteredLabel As Label
    Friend WithEvents EmptyStackerCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SendToStackerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ViewAccountingButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelEntryButton As CapaUtil.TellaNoBotonSinFoco
End Class
