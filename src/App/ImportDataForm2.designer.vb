<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ImportDataForm2
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.StructureButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ReportButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ProcessingLabel = New System.Windows.Forms.Label
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.StructureButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ImportButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ReportButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 56)
        Me.PanelPie.Size = New System.Drawing.Size(757, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(757, 125)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'btnEstructura
        '
        Me.StructureButton.Appearance = Appearance3
        Me.StructureButton.BackColor = System.Drawing.Color.Transparent
        Me.StructureButton.ConHover = True
        Me.StructureButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StructureButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StructureButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.StructureButton.Image = Nothing
        Me.StructureButton.Location = New System.Drawing.Point(452, 16)
        Me.StructureButton.Name = "btnEstructura"
        Me.StructureButton.PressedAppearance = Appearance3
        Me.StructureButton.Size = New System.Drawing.Size(141, 35)
        Me.StructureButton.TabIndex = 10
        Me.StructureButton.Text = "Ver Estructura"
        Me.StructureButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StructureButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btnImportar
        '
        Me.ImportButton.Appearance = Appearance4
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(599, 16)
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.PressedAppearance = Appearance4
        Me.ImportButton.Size = New System.Drawing.Size(141, 35)
        Me.ImportButton.TabIndex = 9
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btnRapport
        '
        Me.ReportButton.Appearance = Appearance5
        Me.ReportButton.BackColor = System.Drawing.Color.Transparent
        Me.ReportButton.ConHover = True
        Me.ReportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.ReportButton.Image = Nothing
        Me.ReportButton.Location = New System.Drawing.Point(305, 16)
        Me.ReportButton.Name = "btnRapport"
        Me.ReportButton.PressedAppearance = Appearance5
        Me.ReportButton.Size = New System.Drawing.Size(141, 35)
        Me.ReportButton.TabIndex = 8
        Me.ReportButton.Text = "Ver Rapport"
        Me.ReportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btnAyuda
        '
        Me.HelpButton.Appearance = Appearance8
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(158, 16)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance8
        Me.HelpButton.Size = New System.Drawing.Size(141, 35)
        Me.HelpButton.TabIndex = 7
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'btnSalir
        '
        Me.ExitButton.Appearance = Appearance11
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.[Exit]
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(11, 16)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance11
        Me.ExitButton.Size = New System.Drawing.Size(141, 35)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'lblProcesando
        '
        Me.ProcessingLabel.BackColor = System.Drawing.Color.Black
        Me.ProcessingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessingLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessingLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProcessingLabel.Location = New System.Drawing.Point(12, 9)
        Me.ProcessingLabel.Name = "lblProcesando"
        Me.ProcessingLabel.Size = New System.Drawing.Size(729, 38)
        Me.ProcessingLabel.TabIndex = 68
        Me.ProcessingLabel.Text = "PROCESANDO..."
        Me.ProcessingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProcessingLabel.Visible = False
        '
        'FormImportar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 125)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImportar"
        Me.ShowInTaskbar = False
        Me.Text = "IMPORTACIÓN DE DATOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region "Propiedades"

    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StructureButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ImportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ProcessingLabel As Label

#End Region 'Propiedades
End Class
