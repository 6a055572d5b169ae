<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JalsavelndaMessageForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.HoraLabel = New System.Windows.Forms.Label()
        Me.MessagePanel = New System.Windows.Forms.Panel()
        Me.TableNumberLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TableLabel = New System.Windows.Forms.Label()
        Me.HoraValue = New CapaUtil.TellaNoLabelFormat()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.SalonNumberLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SalonLabel = New System.Windows.Forms.Label()
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearMessageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.MessagePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ClearButton)
        Me.PanelPie.Controls.Add(Me.ClearMessageButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 292)
        Me.PanelPie.Size = New System.Drawing.Size(924, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MessagePanel)
        Me.PanelPpal.Size = New System.Drawing.Size(924, 361)
        Me.PanelPpal.Controls.SetChildIndex(Me.MessagePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'HoraLabel
        '
        Me.HoraLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoraLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HoraLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraLabel.Location = New System.Drawing.Point(364, 34)
        Me.HoraLabel.Name = "LabelHora"
        Me.HoraLabel.Size = New System.Drawing.Size(91, 23)
        Me.HoraLabel.TabIndex = 70
        Me.HoraLabel.Text = "HORA"
        Me.HoraLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessagePanel
        '
        Me.MessagePanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessagePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MessagePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessagePanel.Controls.Add(Me.TableNumberLabel)
        Me.MessagePanel.Controls.Add(Me.TableLabel)
        Me.MessagePanel.Controls.Add(Me.HoraLabel)
        Me.MessagePanel.Controls.Add(Me.HoraValue)
        Me.MessagePanel.Controls.Add(Me.MessageLabel)
        Me.MessagePanel.Controls.Add(Me.SalonNumberLabel)
        Me.MessagePanel.Controls.Add(Me.SalonLabel)
        Me.MessagePanel.Location = New System.Drawing.Point(4, 3)
        Me.MessagePanel.Name = "Panel3"
        Me.MessagePanel.Size = New System.Drawing.Size(917, 286)
        Me.MessagePanel.TabIndex = 74
        '
        'TableNumberLabel
        '
        Me.TableNumberLabel.BackColor = System.Drawing.Color.White
        Me.TableNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableNumberLabel.Location = New System.Drawing.Point(461, 66)
        Me.TableNumberLabel.Name = "LblNumMesa"
        Me.TableNumberLabel.Size = New System.Drawing.Size(91, 23)
        Me.TableNumberLabel.TabIndex = 105
        Me.TableNumberLabel.Text = "25"
        Me.TableNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableNumberLabel.Value = CType(25, Decimal)
        Me.TableNumberLabel.VerCeros = False
        Me.TableNumberLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TableLabel
        '
        Me.TableLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLabel.Location = New System.Drawing.Point(364, 66)
        Me.TableLabel.Name = "LabelMesa"
        Me.TableLabel.Size = New System.Drawing.Size(91, 23)
        Me.TableLabel.TabIndex = 103
        Me.TableLabel.Text = "MESA"
        Me.TableLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HoraValue
        '
        Me.HoraValue.BackColor = System.Drawing.Color.White
        Me.HoraValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HoraValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraValue.Location = New System.Drawing.Point(461, 34)
        Me.HoraValue.Name = "LblHora"
        Me.HoraValue.Size = New System.Drawing.Size(91, 23)
        Me.HoraValue.TabIndex = 69
        Me.HoraValue.Text = "0:00:00"
        Me.HoraValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoraValue.Value = New Date(2008, 12, 12, 0, 0, 0, 0)
        Me.HoraValue.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.HoraValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageLabel.BackColor = System.Drawing.Color.White
        Me.MessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessageLabel.Font = New System.Drawing.Font("Arial", 27.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(11, 102)
        Me.MessageLabel.Name = "LblMensaje"
        Me.MessageLabel.Size = New System.Drawing.Size(894, 162)
        Me.MessageLabel.TabIndex = 1
        Me.MessageLabel.Text = "Mensaje"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SalonNumberLabel
        '
        Me.SalonNumberLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalonNumberLabel.BackColor = System.Drawing.Color.White
        Me.SalonNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalonNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonNumberLabel.Location = New System.Drawing.Point(314, 66)
        Me.SalonNumberLabel.Name = "LblNumSalon"
        Me.SalonNumberLabel.Size = New System.Drawing.Size(368, 23)
        Me.SalonNumberLabel.TabIndex = 107
        Me.SalonNumberLabel.Text = "1"
        Me.SalonNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalonNumberLabel.Value = CType(1, Decimal)
        Me.SalonNumberLabel.VerCeros = False
        Me.SalonNumberLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SalonLabel
        '
        Me.SalonLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SalonLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalonLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonLabel.Location = New System.Drawing.Point(212, 66)
        Me.SalonLabel.Name = "LabelSalon"
        Me.SalonLabel.Size = New System.Drawing.Size(91, 23)
        Me.SalonLabel.TabIndex = 106
        Me.SalonLabel.Text = "SALÓN"
        Me.SalonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClearButton
        '
        Me.ClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearButton.Appearance = Appearance1
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(615, 13)
        Me.ClearButton.Name = "BtnAceptar"
        Me.ClearButton.PressedAppearance = Appearance1
        Me.ClearButton.Size = New System.Drawing.Size(141, 40)
        Me.ClearButton.TabIndex = 101
        Me.ClearButton.Text = "Borrar"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'ClearMessageButton
        '
        Me.ClearMessageButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ClearMessageButton.Appearance = Appearance2
        Me.ClearMessageButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearMessageButton.ConHover = True
        Me.ClearMessageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearMessageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearMessageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearMessageButton.Image = Nothing
        Me.ClearMessageButton.Location = New System.Drawing.Point(166, 13)
        Me.ClearMessageButton.Name = "BtnBorrarMensaje"
        Me.ClearMessageButton.PressedAppearance = Appearance2
        Me.ClearMessageButton.Size = New System.Drawing.Size(141, 40)
        Me.ClearMessageButton.TabIndex = 100
        Me.ClearMessageButton.Text = "Borrar Mensaje"
        Me.ClearMessageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearMessageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Enabled = True
        '
        'JalsavelndaMessageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionFont = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold)
        Me.ClientSize = New System.Drawing.Size(924, 361)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormJalsavelndaMensaje"
        Me.ShowInTaskbar = False
        Me.Text = "¡ATENCIÓN!"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.MessagePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HoraLabel As System.Windows.Forms.Label
    Friend WithEvents HoraValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents MessagePanel As System.Windows.Forms.Panel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearMessageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents SalonNumberLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SalonLabel As System.Windows.Forms.Label
    Friend WithEvents TableNumberLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TableLabel As System.Windows.Forms.Label
End Class
