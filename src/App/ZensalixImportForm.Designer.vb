<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZensalixImportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ProcessingLabel = New System.Windows.Forms.Label()
        Me.OffersCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PurchaseNotesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ArticlesCodesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ViewReportButton = New CapaUtil.TellaNoBotonSinFoco()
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
        Me.PanelPie.Controls.Add(Me.ViewReportButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 179)
        Me.PanelPie.Size = New System.Drawing.Size(785, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(785, 248)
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
        Me.ProcessingLabel.Location = New System.Drawing.Point(6, 6)
        Me.ProcessingLabel.Name = "lblProcesando"
        Me.ProcessingLabel.Size = New System.Drawing.Size(773, 38)
        Me.ProcessingLabel.TabIndex = 76
        Me.ProcessingLabel.Text = "PROCESANDO..."
        Me.ProcessingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProcessingLabel.Visible = False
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
        Me.OffersCheck.BitAsociado = 0
        Me.OffersCheck.BloquearEdicion = False
        Me.OffersCheck.Location = New System.Drawing.Point(18, 78)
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
        Me.PurchaseNotesCheck.BitAsociado = 0
        Me.PurchaseNotesCheck.BloquearEdicion = False
        Me.PurchaseNotesCheck.Location = New System.Drawing.Point(18, 49)
        Me.PurchaseNotesCheck.Name = "chk2"
        Me.PurchaseNotesCheck.Size = New System.Drawing.Size(233, 23)
        Me.PurchaseNotesCheck.TabIndex = 1
        Me.PurchaseNotesCheck.Text = "Albaranes de Compra"
        '
        'ArticlesCodesCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.FontData.StrikeoutAsString = "False"
        Me.ArticlesCodesCheck.Appearance = Appearance3
        Me.ArticlesCodesCheck.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesCodesCheck.BitAsociado = 0
        Me.ArticlesCodesCheck.BloquearEdicion = False
        Me.ArticlesCodesCheck.Location = New System.Drawing.Point(18, 20)
        Me.ArticlesCodesCheck.Name = "chk1"
        Me.ArticlesCodesCheck.Size = New System.Drawing.Size(233, 23)
        Me.ArticlesCodesCheck.TabIndex = 0
        Me.ArticlesCodesCheck.Text = "Artículos y Códigos Alternativos"
        '
        'ImportButton
        '
        Me.ImportButton.Appearance = Appearance4
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(575, 16)
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.PressedAppearance = Appearance4
        Me.ImportButton.Size = New System.Drawing.Size(141, 35)
        Me.ImportButton.TabIndex = 9
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ViewReportButton
        '
        Me.ViewReportButton.Appearance = Appearance5
        Me.ViewReportButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewReportButton.ConHover = True
        Me.ViewReportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ViewReportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ViewReportButton.Image = Nothing
        Me.ViewReportButton.Location = New System.Drawing.Point(331, 16)
        Me.ViewReportButton.Name = "btnRapport"
        Me.ViewReportButton.PressedAppearance = Appearance5
        Me.ViewReportButton.Size = New System.Drawing.Size(141, 35)
        Me.ViewReportButton.TabIndex = 8
        Me.ViewReportButton.Text = "Ver Rapport"
        Me.ViewReportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewReportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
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
        Me.ExitButton.Location = New System.Drawing.Point(66, 16)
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
        Me.Panel1.Controls.Add(Me.ArticlesCodesCheck)
        Me.Panel1.Controls.Add(Me.PurchaseNotesCheck)
        Me.Panel1.Location = New System.Drawing.Point(6, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 120)
        Me.Panel1.TabIndex = 79
        '
        'ZensalixImportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 248)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImportarZensalix2"
        Me.Text = "IMPORTACIÓN DE DATOS DE ZENSALIX ALIMENTACIÓ - V.4"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProcessingLabel As Label
    Friend WithEvents OffersCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PurchaseNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticlesCodesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ImportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ViewReportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
End Class
