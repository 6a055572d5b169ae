<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MessageLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartDateCaptionLabel = New System.Windows.Forms.Label()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateFormat = New CapaUtil.TellaNoLabelFormat()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.DateFilterPanel = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DateFilterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 102)
        Me.PanelPie.Size = New System.Drawing.Size(605, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DateFilterPanel)
        Me.PanelPpal.Controls.Add(Me.MessageLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(605, 171)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MessageLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DateFilterPanel, 0)
        '
        'MessageLabel
        '
        Appearance3.BackColor = System.Drawing.Color.Black
        Appearance3.BackColor2 = System.Drawing.Color.Black
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderColor = System.Drawing.Color.Navy
        Appearance3.BorderColor3DBase = System.Drawing.Color.Red
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.MessageLabel.Appearance = Appearance3
        Me.MessageLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MessageLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.MessageLabel.Location = New System.Drawing.Point(9, 59)
        Me.MessageLabel.Name = "lbl_envio"
        Me.MessageLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MessageLabel.Size = New System.Drawing.Size(587, 35)
        Me.MessageLabel.TabIndex = 65
        Me.MessageLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(25, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(112, 36)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance2
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(443, 15)
        Me.ExportButton.Name = "btn_enviar"
        Me.ExportButton.PressedAppearance = Appearance2
        Me.ExportButton.Size = New System.Drawing.Size(136, 36)
        Me.ExportButton.TabIndex = 6
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(356, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateCaptionLabel
        '
        Me.StartDateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaptionLabel.Location = New System.Drawing.Point(9, 11)
        Me.StartDateCaptionLabel.Name = "LblFecha"
        Me.StartDateCaptionLabel.Size = New System.Drawing.Size(79, 23)
        Me.StartDateCaptionLabel.TabIndex = 80
        Me.StartDateCaptionLabel.Text = "Fecha Inicial"
        Me.StartDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(94, 11)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 81
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(531, 11)
        Me.EndDateButton.Name = "BuscarFec2"
        Me.EndDateButton.Size = New System.Drawing.Size(46, 23)
        Me.EndDateButton.TabIndex = 83
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Tag = "2"
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = True
        '
        'EndDateFormat
        '
        Me.EndDateFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateFormat.Location = New System.Drawing.Point(441, 11)
        Me.EndDateFormat.Name = "FechaFinal"
        Me.EndDateFormat.Size = New System.Drawing.Size(84, 23)
        Me.EndDateFormat.TabIndex = 85
        Me.EndDateFormat.Text = "99/99/9999"
        Me.EndDateFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateFormat.Value = "99/99/9999"
        Me.EndDateFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(184, 11)
        Me.StartDateButton.Name = "BuscarFec1"
        Me.StartDateButton.Size = New System.Drawing.Size(46, 23)
        Me.StartDateButton.TabIndex = 82
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Tag = "1"
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = True
        '
        'DateFilterPanel
        '
        Me.DateFilterPanel.BackColor = System.Drawing.Color.White
        Me.DateFilterPanel.Controls.Add(Me.FechaInicial)
        Me.DateFilterPanel.Controls.Add(Me.StartDateCaptionLabel)
        Me.DateFilterPanel.Controls.Add(Me.StartDateButton)
        Me.DateFilterPanel.Controls.Add(Me.Label5)
        Me.DateFilterPanel.Controls.Add(Me.EndDateFormat)
        Me.DateFilterPanel.Controls.Add(Me.EndDateButton)
        Me.DateFilterPanel.Location = New System.Drawing.Point(9, 8)
        Me.DateFilterPanel.Name = "gp_fecha"
        Me.DateFilterPanel.Size = New System.Drawing.Size(587, 44)
        Me.DateFilterPanel.TabIndex = 92
        '
        'ExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 171)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormExportVelbeRex"
        Me.ShowInTaskbar = False
        Me.Text = "EXPORTACIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DateFilterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MessageLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DateFilterPanel As System.Windows.Forms.Panel
End Class
