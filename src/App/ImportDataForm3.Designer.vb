<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ImportDataForm3
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.OffersCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PurchaseNotesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ItemsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ProcessingLabel = New System.Windows.Forms.Label()
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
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
        Me.PanelPie.Location = New System.Drawing.Point(0, 173)
        Me.PanelPie.Size = New System.Drawing.Size(789, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(789, 242)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'OffersCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.FontData.StrikeoutAsString = "False"
        Me.OffersCheck.Appearance = Appearance1
        Me.OffersCheck.BackColor = System.Drawing.Color.Transparent
        Me.OffersCheck.BitAsociado = Nothing
        Me.OffersCheck.BloquearEdicion = False
        Me.OffersCheck.Location = New System.Drawing.Point(13, 71)
        Me.OffersCheck.Name = "chk3"
        Me.OffersCheck.Size = New System.Drawing.Size(233, 23)
        Me.OffersCheck.TabIndex = 2
        Me.OffersCheck.Text = "Ofertas"
        '
        'PurchaseNotesCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.FontData.StrikeoutAsString = "False"
        Me.PurchaseNotesCheck.Appearance = Appearance2
        Me.PurchaseNotesCheck.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseNotesCheck.BitAsociado = Nothing
        Me.PurchaseNotesCheck.BloquearEdicion = False
        Me.PurchaseNotesCheck.Location = New System.Drawing.Point(13, 42)
        Me.PurchaseNotesCheck.Name = "chk2"
        Me.PurchaseNotesCheck.Size = New System.Drawing.Size(233, 23)
        Me.PurchaseNotesCheck.TabIndex = 1
        Me.PurchaseNotesCheck.Text = "Albaranes de Compra"
        '
        'ItemsCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.FontData.StrikeoutAsString = "False"
        Me.ItemsCheck.Appearance = Appearance3
        Me.ItemsCheck.BackColor = System.Drawing.Color.Transparent
        Me.ItemsCheck.BitAsociado = Nothing
        Me.ItemsCheck.BloquearEdicion = False
        Me.ItemsCheck.Location = New System.Drawing.Point(13, 13)
        Me.ItemsCheck.Name = "chk1"
        Me.ItemsCheck.Size = New System.Drawing.Size(233, 23)
        Me.ItemsCheck.TabIndex = 0
        Me.ItemsCheck.Text = "Artículos y Códigos Alternativos"
        '
        'ProcessingLabel
        '
        Me.ProcessingLabel.BackColor = System.Drawing.Color.Black
        Me.ProcessingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessingLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessingLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProcessingLabel.Location = New System.Drawing.Point(8, 7)
        Me.ProcessingLabel.Name = "lblProcesando"
        Me.ProcessingLabel.Size = New System.Drawing.Size(773, 38)
        Me.ProcessingLabel.TabIndex = 75
        Me.ProcessingLabel.Text = "PROCESANDO..."
        Me.ProcessingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProcessingLabel.Visible = False
        '
        'ImportButton
        '
        Me.ImportButton.Appearance = Appearance4
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(564, 16)
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.PressedAppearance = Appearance4
        Me.ImportButton.Size = New System.Drawing.Size(141, 35)
        Me.ImportButton.TabIndex = 9
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ReportButton
        '
        Me.ReportButton.Appearance = Appearance5
        Me.ReportButton.BackColor = System.Drawing.Color.Transparent
        Me.ReportButton.ConHover = True
        Me.ReportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ReportButton.Image = Nothing
        Me.ReportButton.Location = New System.Drawing.Point(320, 16)
        Me.ReportButton.Name = "btnRapport"
        Me.ReportButton.PressedAppearance = Appearance5
        Me.ReportButton.Size = New System.Drawing.Size(141, 35)
        Me.ReportButton.TabIndex = 8
        Me.ReportButton.Text = "Ver Rapport"
        Me.ReportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(82, 16)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(141, 35)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.OffersCheck)
        Me.Panel1.Controls.Add(Me.ItemsCheck)
        Me.Panel1.Controls.Add(Me.PurchaseNotesCheck)
        Me.Panel1.Location = New System.Drawing.Point(8, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 111)
        Me.Panel1.TabIndex = 76
        '
        'FormImportarZensalix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 242)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImportarZensalix"
        Me.Text = "IMPORTACIÓN DE DATOS DE ZENSALIX ALIMENTACIÓ - V.1"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OffersCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PurchaseNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ItemsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProcessingLabel As Label
    Friend WithEvents ImportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
End Class
