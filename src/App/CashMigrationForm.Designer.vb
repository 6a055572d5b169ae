<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashMigrationForm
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
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecoverButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ParametersGroup = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ParametersGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.RecoverButton)
        Me.PanelPie.Controls.Add(Me.SendingLabel)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 314)
        Me.PanelPie.Size = New System.Drawing.Size(650, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ParametersGroup)
        Me.PanelPpal.Size = New System.Drawing.Size(650, 383)
        Me.PanelPpal.Controls.SetChildIndex(Me.ParametersGroup, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(16, 13)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(159, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'btn_recuperar
        '
        Me.RecoverButton.Appearance = Appearance2
        Me.RecoverButton.BackColor = System.Drawing.Color.Transparent
        Me.RecoverButton.ConHover = True
        Me.RecoverButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecoverButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.RecoverButton.Image = Nothing
        Me.RecoverButton.Location = New System.Drawing.Point(474, 13)
        Me.RecoverButton.Name = "btn_recuperar"
        Me.RecoverButton.PressedAppearance = Appearance2
        Me.RecoverButton.Size = New System.Drawing.Size(159, 40)
        Me.RecoverButton.TabIndex = 6
        Me.RecoverButton.Text = "RECUPERAR"
        Me.RecoverButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecoverButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btn_ayuda
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(276, 13)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(99, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'lbl_envio
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.BackColor2 = System.Drawing.Color.Transparent
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance4
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.Location = New System.Drawing.Point(16, 13)
        Me.SendingLabel.Name = "lbl_envio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(617, 40)
        Me.SendingLabel.TabIndex = 65
        Me.SendingLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'gp_parametros
        '
        Me.ParametersGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ParametersGroup.Controls.Add(Me.Label2)
        Me.ParametersGroup.Controls.Add(Me.Label7)
        Me.ParametersGroup.ForeColor = System.Drawing.Color.Black
        Me.ParametersGroup.Location = New System.Drawing.Point(5, 5)
        Me.ParametersGroup.Name = "gp_parametros"
        Me.ParametersGroup.Size = New System.Drawing.Size(639, 304)
        Me.ParametersGroup.TabIndex = 67
        Me.ParametersGroup.TabStop = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(30, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(581, 47)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "¡ A T E N C I Ó N !"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(30, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(581, 217)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "LA CONVERSIÓN DE LOS DATOS DE BDP-CASH IMPLICA LA PÉRDIDA DEFINITIVA DE LA BASE DE" & _
    " DATOS ACTUAL, QUE SERÁ SUSTITUIDA POR LOS DATOS IMPORTADOS."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMigracionCash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 383)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormMigracionCash"
        Me.ShowInTaskbar = False
        Me.Text = "MIGRACIÓN DE DATOS DE BDP-CASH A BDP-NET"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ParametersGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecoverButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ParametersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
