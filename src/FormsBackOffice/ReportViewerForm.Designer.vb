<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerForm
    Inherits CapaUtil.FormBaseVisualConPie

    'REQUERIDO POR EL DISEÑADOR DE WINDOWS FORMS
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
        Me.ReportCombo = New System.Windows.Forms.ComboBox()
        Me.CargarButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImprimirButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BorrarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AyudaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisorTextBox = New System.Windows.Forms.TextBox()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ImprimirButton)
        Me.PanelPie.Controls.Add(Me.AyudaButton)
        Me.PanelPie.Controls.Add(Me.SalirButton)
        Me.PanelPie.Controls.Add(Me.BorrarButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 453)
        Me.PanelPie.Size = New System.Drawing.Size(549, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.VisorTextBox)
        Me.PanelPpal.Size = New System.Drawing.Size(549, 522)
        Me.PanelPpal.Controls.SetChildIndex(Me.VisorTextBox, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ReportCombo
        '
        Me.ReportCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ReportCombo.Font = New System.Drawing.Font("Arial", 9!)
        Me.ReportCombo.FormattingEnabled = True
        Me.ReportCombo.Location = New System.Drawing.Point(89, 14)
        Me.ReportCombo.Name = "Combo"
        Me.ReportCombo.Size = New System.Drawing.Size(279, 23)
        Me.ReportCombo.TabIndex = 9
        '
        'CargarButton
        '
        Me.CargarButton.BackColor = System.Drawing.Color.Transparent
        Me.CargarButton.CausesValidation = False
        Me.CargarButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CargarButton.Location = New System.Drawing.Point(377, 13)
        Me.CargarButton.Name = "btnCargar"
        Me.CargarButton.Size = New System.Drawing.Size(144, 25)
        Me.CargarButton.TabIndex = 8
        Me.CargarButton.TabStop = False
        Me.CargarButton.Text = "CARGAR"
        Me.CargarButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Rapport"
        '
        'ImprimirButton
        '
        Me.ImprimirButton.Appearance = Appearance1
        Me.ImprimirButton.BackColor = System.Drawing.Color.Transparent
        Me.ImprimirButton.ConHover = True
        Me.ImprimirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImprimirButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImprimirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ImprimirButton.Image = Nothing
        Me.ImprimirButton.Location = New System.Drawing.Point(411, 12)
        Me.ImprimirButton.Name = "btnImprimir"
        Me.ImprimirButton.PressedAppearance = Appearance1
        Me.ImprimirButton.Size = New System.Drawing.Size(120, 42)
        Me.ImprimirButton.TabIndex = 7
        Me.ImprimirButton.Text = "IMPRIMIR"
        Me.ImprimirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImprimirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'SalirButton
        '
        Me.SalirButton.Appearance = Appearance2
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(15, 12)
        Me.SalirButton.Name = "btnSalir"
        Me.SalirButton.PressedAppearance = Appearance2
        Me.SalirButton.Size = New System.Drawing.Size(120, 43)
        Me.SalirButton.TabIndex = 6
        Me.SalirButton.Text = "SALIR"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'BorrarButton
        '
        Me.BorrarButton.Appearance = Appearance3
        Me.BorrarButton.BackColor = System.Drawing.Color.Transparent
        Me.BorrarButton.ConHover = True
        Me.BorrarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BorrarButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BorrarButton.Image = Nothing
        Me.BorrarButton.Location = New System.Drawing.Point(279, 12)
        Me.BorrarButton.Name = "btnBorrar"
        Me.BorrarButton.PressedAppearance = Appearance3
        Me.BorrarButton.Size = New System.Drawing.Size(120, 43)
        Me.BorrarButton.TabIndex = 5
        Me.BorrarButton.Text = "BORRAR"
        Me.BorrarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BorrarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'AyudaButton
        '
        Me.AyudaButton.Appearance = Appearance4
        Me.AyudaButton.BackColor = System.Drawing.Color.Transparent
        Me.AyudaButton.ConHover = True
        Me.AyudaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.AyudaButton.Image = Nothing
        Me.AyudaButton.Location = New System.Drawing.Point(147, 12)
        Me.AyudaButton.Name = "btnAyuda"
        Me.AyudaButton.PressedAppearance = Appearance4
        Me.AyudaButton.Size = New System.Drawing.Size(120, 42)
        Me.AyudaButton.TabIndex = 4
        Me.AyudaButton.Text = "AYUDA"
        Me.AyudaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AyudaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'VisorTextBox
        '
        Me.VisorTextBox.BackColor = System.Drawing.Color.White
        Me.VisorTextBox.Location = New System.Drawing.Point(8, 65)
        Me.VisorTextBox.Multiline = True
        Me.VisorTextBox.Name = "txtVisor"
        Me.VisorTextBox.ReadOnly = True
        Me.VisorTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VisorTextBox.Size = New System.Drawing.Size(534, 381)
        Me.VisorTextBox.TabIndex = 70
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ReportCombo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CargarButton)
        Me.Panel1.Location = New System.Drawing.Point(8, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(534, 51)
        Me.Panel1.TabIndex = 71
        '
        'ReportViewerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(549, 522)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormVisorRapports"
        Me.Text = "VISOR DE RAPPORTS DE PC-ESCÁNER"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AyudaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ImprimirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BorrarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CargarButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReportCombo As System.Windows.Forms.ComboBox
    Friend WithEvents VisorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
