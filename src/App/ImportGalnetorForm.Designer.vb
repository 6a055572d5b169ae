<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportGalnetorForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ProcessingLabel = New System.Windows.Forms.Label()
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UnitUpdateCheckBox = New CapaUtil.TellaNoEditorCheck()
        Me.OffersCheckBox = New CapaUtil.TellaNoEditorCheck()
        Me.DeliveryNotesCheckBox = New CapaUtil.TellaNoEditorCheck()
        Me.AlternateCodesCheckBox = New CapaUtil.TellaNoEditorCheck()
        Me.ArticlesCheckBox = New CapaUtil.TellaNoEditorCheck()
        Me.GradientPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.GradientPanel)
        Me.PanelPie.Controls.Add(Me.ImportButton)
        Me.PanelPie.Controls.Add(Me.ReportButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 229)
        Me.PanelPie.Size = New System.Drawing.Size(787, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(787, 298)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ProcessingLabel
        '
        Me.ProcessingLabel.BackColor = System.Drawing.Color.Black
        Me.ProcessingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessingLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessingLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProcessingLabel.Location = New System.Drawing.Point(7, 5)
        Me.ProcessingLabel.Name = "lblProcesando"
        Me.ProcessingLabel.Size = New System.Drawing.Size(773, 38)
        Me.ProcessingLabel.TabIndex = 71
        Me.ProcessingLabel.Text = "PROCESANDO..."
        Me.ProcessingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProcessingLabel.Visible = False
        '
        'ImportButton
        '
        Me.ImportButton.Appearance = Appearance13
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(622, 16)
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.PressedAppearance = Appearance13
        Me.ImportButton.Size = New System.Drawing.Size(141, 35)
        Me.ImportButton.TabIndex = 9
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ReportButton
        '
        Me.ReportButton.Appearance = Appearance14
        Me.ReportButton.BackColor = System.Drawing.Color.Transparent
        Me.ReportButton.ConHover = True
        Me.ReportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReportButton.Image = Nothing
        Me.ReportButton.Location = New System.Drawing.Point(330, 16)
        Me.ReportButton.Name = "btnRapport"
        Me.ReportButton.PressedAppearance = Appearance14
        Me.ReportButton.Size = New System.Drawing.Size(141, 35)
        Me.ReportButton.TabIndex = 8
        Me.ReportButton.Text = "Ver Rapport"
        Me.ReportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(21, 16)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(141, 35)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'UnitUpdateCheckBox
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.FontData.StrikeoutAsString = "False"
        Me.UnitUpdateCheckBox.Appearance = Appearance2
        Me.UnitUpdateCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.UnitUpdateCheckBox.BitAsociado = 0
        Me.UnitUpdateCheckBox.BloquearEdicion = False
        Me.UnitUpdateCheckBox.Location = New System.Drawing.Point(15, 131)
        Me.UnitUpdateCheckBox.Name = "chk5"
        Me.UnitUpdateCheckBox.Size = New System.Drawing.Size(381, 23)
        Me.UnitUpdateCheckBox.TabIndex = 4
        Me.UnitUpdateCheckBox.Text = "Actualización Unidad Superior (Artículos)"
        '
        'OffersCheckBox
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.FontData.StrikeoutAsString = "False"
        Me.OffersCheckBox.Appearance = Appearance3
        Me.OffersCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.OffersCheckBox.BitAsociado = 0
        Me.OffersCheckBox.BloquearEdicion = False
        Me.OffersCheckBox.Location = New System.Drawing.Point(15, 102)
        Me.OffersCheckBox.Name = "chk4"
        Me.OffersCheckBox.Size = New System.Drawing.Size(233, 23)
        Me.OffersCheckBox.TabIndex = 3
        Me.OffersCheckBox.Text = "Ofertas"
        '
        'DeliveryNotesCheckBox
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.FontData.StrikeoutAsString = "False"
        Me.DeliveryNotesCheckBox.Appearance = Appearance6
        Me.DeliveryNotesCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNotesCheckBox.BitAsociado = 0
        Me.DeliveryNotesCheckBox.BloquearEdicion = False
        Me.DeliveryNotesCheckBox.Location = New System.Drawing.Point(15, 73)
        Me.DeliveryNotesCheckBox.Name = "chk3"
        Me.DeliveryNotesCheckBox.Size = New System.Drawing.Size(233, 23)
        Me.DeliveryNotesCheckBox.TabIndex = 2
        Me.DeliveryNotesCheckBox.Text = "Albaranes de Compra"
        '
        'AlternateCodesCheckBox
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.FontData.StrikeoutAsString = "False"
        Me.AlternateCodesCheckBox.Appearance = Appearance7
        Me.AlternateCodesCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.AlternateCodesCheckBox.BitAsociado = 0
        Me.AlternateCodesCheckBox.BloquearEdicion = False
        Me.AlternateCodesCheckBox.Location = New System.Drawing.Point(15, 44)
        Me.AlternateCodesCheckBox.Name = "chk2"
        Me.AlternateCodesCheckBox.Size = New System.Drawing.Size(233, 23)
        Me.AlternateCodesCheckBox.TabIndex = 1
        Me.AlternateCodesCheckBox.Text = "Códigos Alternativos"
        '
        'ArticlesCheckBox
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.FontData.StrikeoutAsString = "False"
        Me.ArticlesCheckBox.Appearance = Appearance8
        Me.ArticlesCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesCheckBox.BitAsociado = 0
        Me.ArticlesCheckBox.BloquearEdicion = False
        Me.ArticlesCheckBox.Location = New System.Drawing.Point(15, 15)
        Me.ArticlesCheckBox.Name = "chk1"
        Me.ArticlesCheckBox.Size = New System.Drawing.Size(233, 23)
        Me.ArticlesCheckBox.TabIndex = 0
        Me.ArticlesCheckBox.Text = "Artículos"
        '
        'GradientPanel
        '
        Me.GradientPanel.ColorBorde = System.Drawing.Color.Black
        Me.GradientPanel.ColorDegradado1 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GradientPanel.ColorDegradado2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.GradientPanel.Location = New System.Drawing.Point(265, 65)
        Me.GradientPanel.Name = "TellaNoPanelDegradado1"
        Me.GradientPanel.Size = New System.Drawing.Size(150, 150)
        Me.GradientPanel.TabIndex = 10
        Me.GradientPanel.TamanyoBorde = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.UnitUpdateCheckBox)
        Me.Panel1.Controls.Add(Me.ArticlesCheckBox)
        Me.Panel1.Controls.Add(Me.OffersCheckBox)
        Me.Panel1.Controls.Add(Me.AlternateCodesCheckBox)
        Me.Panel1.Controls.Add(Me.DeliveryNotesCheckBox)
        Me.Panel1.Location = New System.Drawing.Point(7, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 172)
        Me.Panel1.TabIndex = 72
        '
        'ImportGalnetorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 298)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImportarGalnetor"
        Me.Text = "IMPORTACIÓN DE DATOS DE GALNETOR"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProcessingLabel As System.Windows.Forms.Label
    Friend WithEvents ImportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OffersCheckBox As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DeliveryNotesCheckBox As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AlternateCodesCheckBox As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticlesCheckBox As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UnitUpdateCheckBox As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GradientPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
