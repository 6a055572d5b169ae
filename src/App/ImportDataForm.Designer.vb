<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportDataForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ProcessingLabel = New System.Windows.Forms.Label()
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SuperiorUnitCheck = New CapaUtil.TellaNoEditorCheck()
        Me.OffersCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PurchaseNotesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CodesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ItemsCheck = New CapaUtil.TellaNoEditorCheck()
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
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(787, 298)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'lblProcesando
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
        'btnImportar
        '
        Me.ImportButton.Appearance = Appearance1
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(622, 16)
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.PressedAppearance = Appearance1
        Me.ImportButton.Size = New System.Drawing.Size(141, 35)
        Me.ImportButton.TabIndex = 9
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btnRapport
        '
        Me.ReportButton.Appearance = Appearance2
        Me.ReportButton.BackColor = System.Drawing.Color.Transparent
        Me.ReportButton.ConHover = True
        Me.ReportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReportButton.Image = Nothing
        Me.ReportButton.Location = New System.Drawing.Point(330, 16)
        Me.ReportButton.Name = "btnRapport"
        Me.ReportButton.PressedAppearance = Appearance2
        Me.ReportButton.Size = New System.Drawing.Size(141, 35)
        Me.ReportButton.TabIndex = 8
        Me.ReportButton.Text = "Ver Rapport"
        Me.ReportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btnSalir
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(21, 16)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(141, 35)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'chk5
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.FontData.StrikeoutAsString = "False"
        Me.SuperiorUnitCheck.Appearance = Appearance4
        Me.SuperiorUnitCheck.BackColor = System.Drawing.Color.Transparent
        Me.SuperiorUnitCheck.BitAsociado = 0
        Me.SuperiorUnitCheck.BloquearEdicion = False
        Me.SuperiorUnitCheck.Location = New System.Drawing.Point(15, 131)
        Me.SuperiorUnitCheck.Name = "chk5"
        Me.SuperiorUnitCheck.Size = New System.Drawing.Size(381, 23)
        Me.SuperiorUnitCheck.TabIndex = 4
        Me.SuperiorUnitCheck.Text = "Actualización Unidad Superior (Artículos)"
        '
        'chk4
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.FontData.StrikeoutAsString = "False"
        Me.OffersCheck.Appearance = Appearance5
        Me.OffersCheck.BackColor = System.Drawing.Color.Transparent
        Me.OffersCheck.BitAsociado = 0
        Me.OffersCheck.BloquearEdicion = False
        Me.OffersCheck.Location = New System.Drawing.Point(15, 102)
        Me.OffersCheck.Name = "chk4"
        Me.OffersCheck.Size = New System.Drawing.Size(233, 23)
        Me.OffersCheck.TabIndex = 3
        Me.OffersCheck.Text = "Ofertas"
        '
        'chk3
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.FontData.StrikeoutAsString = "False"
        Me.PurchaseNotesCheck.Appearance = Appearance6
        Me.PurchaseNotesCheck.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseNotesCheck.BitAsociado = 0
        Me.PurchaseNotesCheck.BloquearEdicion = False
        Me.PurchaseNotesCheck.Location = New System.Drawing.Point(15, 73)
        Me.PurchaseNotesCheck.Name = "chk3"
        Me.PurchaseNotesCheck.Size = New System.Drawing.Size(233, 23)
        Me.PurchaseNotesCheck.TabIndex = 2
        Me.PurchaseNotesCheck.Text = "Albaranes de Compra"
        '
        'chk2
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.FontData.StrikeoutAsString = "False"
        Me.CodesCheck.Appearance = Appearance7
        Me.CodesCheck.BackColor = System.Drawing.Color.Transparent
        Me.CodesCheck.BitAsociado = 0
        Me.CodesCheck.BloquearEdicion = False
        Me.CodesCheck.Location = New System.Drawing.Point(15, 44)
        Me.CodesCheck.Name = "chk2"
        Me.CodesCheck.Size = New System.Drawing.Size(233, 23)
        Me.CodesCheck.TabIndex = 1
        Me.CodesCheck.Text = "Códigos Alternativos"
        '
        'chk1
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.FontData.StrikeoutAsString = "False"
        Me.ItemsCheck.Appearance = Appearance8
        Me.ItemsCheck.BackColor = System.Drawing.Color.Transparent
        Me.ItemsCheck.BitAsociado = 0
        Me.ItemsCheck.BloquearEdicion = False
        Me.ItemsCheck.Location = New System.Drawing.Point(15, 15)
        Me.ItemsCheck.Name = "chk1"
        Me.ItemsCheck.Size = New System.Drawing.Size(233, 23)
        Me.ItemsCheck.TabIndex = 0
        Me.ItemsCheck.Text = "Artículos"
        '
        'TellaNoPanelDegradado1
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
        Me.Panel1.Controls.Add(Me.SuperiorUnitCheck)
        Me.Panel1.Controls.Add(Me.ItemsCheck)
        Me.Panel1.Controls.Add(Me.OffersCheck)
        Me.Panel1.Controls.Add(Me.CodesCheck)
        Me.Panel1.Controls.Add(Me.PurchaseNotesCheck)
        Me.Panel1.Location = New System.Drawing.Point(7, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 172)
        Me.Panel1.TabIndex = 72
        '
        'FormImportarGalnetor2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 298)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImportarGalnetor2"
        Me.Text = "IMPORTACIÓN DE DATOS DE GALNETOR-2"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProcessingLabel As System.Windows.Forms.Label
    Friend WithEvents ImportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CodesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PurchaseNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OffersCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SuperiorUnitCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ItemsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GradientPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
