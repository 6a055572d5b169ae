<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportTeldalinForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ProcessingLabel = New System.Windows.Forms.Label()
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FamiliesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SuperiorUnitUpdateCheck = New CapaUtil.TellaNoEditorCheck()
        Me.OffersCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PurchaseNotesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.AlternateCodesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ArticlesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ImportButton)
        Me.PanelPie.Controls.Add(Me.ReportButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 249)
        Me.PanelPie.Size = New System.Drawing.Size(788, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(788, 318)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ProcessingLabel
        '
        Me.ProcessingLabel.BackColor = System.Drawing.Color.Black
        Me.ProcessingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessingLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessingLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProcessingLabel.Location = New System.Drawing.Point(8, 6)
        Me.ProcessingLabel.Name = "lblProcesando"
        Me.ProcessingLabel.Size = New System.Drawing.Size(773, 38)
        Me.ProcessingLabel.TabIndex = 71
        Me.ProcessingLabel.Text = "PROCESANDO..."
        Me.ProcessingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProcessingLabel.Visible = False
        '
        'ImportButton
        '
        Me.ImportButton.Appearance = Appearance1
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(632, 15)
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.PressedAppearance = Appearance1
        Me.ImportButton.Size = New System.Drawing.Size(141, 35)
        Me.ImportButton.TabIndex = 9
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ReportButton
        '
        Me.ReportButton.Appearance = Appearance2
        Me.ReportButton.BackColor = System.Drawing.Color.Transparent
        Me.ReportButton.ConHover = True
        Me.ReportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReportButton.Image = Nothing
        Me.ReportButton.Location = New System.Drawing.Point(327, 15)
        Me.ReportButton.Name = "btnRapport"
        Me.ReportButton.PressedAppearance = Appearance2
        Me.ReportButton.Size = New System.Drawing.Size(141, 35)
        Me.ReportButton.TabIndex = 8
        Me.ReportButton.Text = "Ver Rapport"
        Me.ReportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(22, 15)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(141, 35)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FamiliesCheck
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.FamiliesCheck.Appearance = Appearance5
        Me.FamiliesCheck.BackColor = System.Drawing.Color.Transparent
        Me.FamiliesCheck.BitAsociado = 0
        Me.FamiliesCheck.BloquearEdicion = False
        Me.FamiliesCheck.Location = New System.Drawing.Point(10, 9)
        Me.FamiliesCheck.Name = "chk0"
        Me.FamiliesCheck.Size = New System.Drawing.Size(267, 23)
        Me.FamiliesCheck.TabIndex = 0
        Me.FamiliesCheck.Text = "Familias"
        '
        'SuperiorUnitUpdateCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.FontData.StrikeoutAsString = "False"
        Me.SuperiorUnitUpdateCheck.Appearance = Appearance6
        Me.SuperiorUnitUpdateCheck.BackColor = System.Drawing.Color.Transparent
        Me.SuperiorUnitUpdateCheck.BitAsociado = 0
        Me.SuperiorUnitUpdateCheck.BloquearEdicion = False
        Me.SuperiorUnitUpdateCheck.Location = New System.Drawing.Point(10, 154)
        Me.SuperiorUnitUpdateCheck.Name = "chk5"
        Me.SuperiorUnitUpdateCheck.Size = New System.Drawing.Size(381, 23)
        Me.SuperiorUnitUpdateCheck.TabIndex = 5
        Me.SuperiorUnitUpdateCheck.Text = "Actualización Unidad Superior (Artículos)"
        '
        'OffersCheck
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.FontData.StrikeoutAsString = "False"
        Me.OffersCheck.Appearance = Appearance7
        Me.OffersCheck.BackColor = System.Drawing.Color.Transparent
        Me.OffersCheck.BitAsociado = 0
        Me.OffersCheck.BloquearEdicion = False
        Me.OffersCheck.Location = New System.Drawing.Point(10, 125)
        Me.OffersCheck.Name = "chk4"
        Me.OffersCheck.Size = New System.Drawing.Size(233, 23)
        Me.OffersCheck.TabIndex = 4
        Me.OffersCheck.Text = "Ofertas"
        '
        'PurchaseNotesCheck
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.FontData.StrikeoutAsString = "False"
        Me.PurchaseNotesCheck.Appearance = Appearance8
        Me.PurchaseNotesCheck.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseNotesCheck.BitAsociado = 0
        Me.PurchaseNotesCheck.BloquearEdicion = False
        Me.PurchaseNotesCheck.Location = New System.Drawing.Point(10, 96)
        Me.PurchaseNotesCheck.Name = "chk3"
        Me.PurchaseNotesCheck.Size = New System.Drawing.Size(233, 23)
        Me.PurchaseNotesCheck.TabIndex = 3
        Me.PurchaseNotesCheck.Text = "Albaranes de Compra"
        '
        'AlternateCodesCheck
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.FontData.StrikeoutAsString = "False"
        Me.AlternateCodesCheck.Appearance = Appearance4
        Me.AlternateCodesCheck.BackColor = System.Drawing.Color.Transparent
        Me.AlternateCodesCheck.BitAsociado = 0
        Me.AlternateCodesCheck.BloquearEdicion = False
        Me.AlternateCodesCheck.Location = New System.Drawing.Point(10, 67)
        Me.AlternateCodesCheck.Name = "chk2"
        Me.AlternateCodesCheck.Size = New System.Drawing.Size(233, 23)
        Me.AlternateCodesCheck.TabIndex = 2
        Me.AlternateCodesCheck.Text = "Códigos Alternativos"
        '
        'ArticlesCheck
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.FontData.StrikeoutAsString = "False"
        Me.ArticlesCheck.Appearance = Appearance9
        Me.ArticlesCheck.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesCheck.BitAsociado = 0
        Me.ArticlesCheck.BloquearEdicion = False
        Me.ArticlesCheck.Location = New System.Drawing.Point(10, 38)
        Me.ArticlesCheck.Name = "chk1"
        Me.ArticlesCheck.Size = New System.Drawing.Size(233, 23)
        Me.ArticlesCheck.TabIndex = 1
        Me.ArticlesCheck.Text = "Artículos"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.FamiliesCheck)
        Me.Panel1.Controls.Add(Me.SuperiorUnitUpdateCheck)
        Me.Panel1.Controls.Add(Me.ArticlesCheck)
        Me.Panel1.Controls.Add(Me.OffersCheck)
        Me.Panel1.Controls.Add(Me.AlternateCodesCheck)
        Me.Panel1.Controls.Add(Me.PurchaseNotesCheck)
        Me.Panel1.Location = New System.Drawing.Point(8, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 188)
        Me.Panel1.TabIndex = 72
        '
        'FormImportarTeldalin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 318)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImportarTeldalin"
        Me.Text = "IMPORTACIÓN DE DATOS DE TELDALIN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProcessingLabel As Label
    Friend WithEvents ImportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OffersCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PurchaseNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AlternateCodesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticlesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SuperiorUnitUpdateCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents FamiliesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As Panel
End Class
