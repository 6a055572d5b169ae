<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageSendForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Apariencia1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Apariencia13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CancelPanel = New System.Windows.Forms.Panel()
        Me.SendButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.KeyboardPanel = New System.Windows.Forms.Panel()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.MessageEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.RecipientsPanel = New System.Windows.Forms.Panel()
        Me.AllRecipientsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton9 = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton8 = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton7 = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton6 = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton5 = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton4 = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton3 = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecipientButton2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RecipientButton1 = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.CancelPanel.SuspendLayout()
        Me.KeyboardPanel.SuspendLayout()
        CType(Me.MessageEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecipientsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.RecipientsPanel)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Controls.Add(Me.CancelPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(897, 458)
        '
        'PanelCancelar
        '
        Me.CancelPanel.BackColor = System.Drawing.Color.White
        Me.CancelPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelPanel.Controls.Add(Me.SendButton)
        Me.CancelPanel.Controls.Add(Me.CancelButton)
        Me.CancelPanel.Location = New System.Drawing.Point(12, 298)
        Me.CancelPanel.Name = "PanelCancelar"
        Me.CancelPanel.Size = New System.Drawing.Size(680, 48)
        Me.CancelPanel.TabIndex = 36
        '
        'BtnEnviarUnico
        '
        Me.SendButton.Appearance = Apariencia1
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.ConHover = True
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendButton.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SendButton.Image = Nothing
        Me.SendButton.Location = New System.Drawing.Point(415, 6)
        Me.SendButton.Name = "BtnEnviarUnico"
        Me.SendButton.PressedAppearance = Apariencia1
        Me.SendButton.Size = New System.Drawing.Size(140, 33)
        Me.SendButton.TabIndex = 52
        Me.SendButton.Text = "Enviar a Destinatario"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnCancelar
        '
        Me.CancelButton.Appearance = Apariencia2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(123, 6)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Apariencia2
        Me.CancelButton.Size = New System.Drawing.Size(140, 33)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelTeclado
        '
        Me.KeyboardPanel.BackColor = System.Drawing.Color.White
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyboardPanel.Controls.Add(Me.TouchKeyboard)
        Me.KeyboardPanel.Controls.Add(Me.MessageEditor)
        Me.KeyboardPanel.Location = New System.Drawing.Point(12, 9)
        Me.KeyboardPanel.Name = "PanelTeclado"
        Me.KeyboardPanel.Size = New System.Drawing.Size(680, 281)
        Me.KeyboardPanel.TabIndex = 37
        '
        'Teclado
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(6, 34)
        Me.TouchKeyboard.Name = "Teclado"
        Me.TouchKeyboard.Size = New System.Drawing.Size(666, 240)
        Me.TouchKeyboard.TabIndex = 36
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Me.MessageEditor
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'TxtMensaje
        '
        Apariencia3.BackColor = System.Drawing.Color.Black
        Apariencia3.ForeColor = System.Drawing.Color.White
        Me.MessageEditor.Appearance = Apariencia3
        Me.MessageEditor.AutoSize = False
        Me.MessageEditor.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.MessageEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageEditor.Location = New System.Drawing.Point(6, 5)
        Me.MessageEditor.Name = "TxtMensaje"
        Me.MessageEditor.Size = New System.Drawing.Size(666, 25)
        Me.MessageEditor.SupportThemes = False
        Me.MessageEditor.TabIndex = 4
        Me.MessageEditor.Text = "Bla bla bla bla..."
        '
        'PanelDestinatarios
        '
        Me.RecipientsPanel.BackColor = System.Drawing.Color.White
        Me.RecipientsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientsPanel.Controls.Add(Me.AllRecipientsButton)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton9)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton8)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton7)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton6)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton5)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton4)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton3)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton2)
        Me.RecipientsPanel.Controls.Add(Me.Label2)
        Me.RecipientsPanel.Controls.Add(Me.RecipientButton1)
        Me.RecipientsPanel.Location = New System.Drawing.Point(702, 9)
        Me.RecipientsPanel.Name = "PanelDestinatarios"
        Me.RecipientsPanel.Size = New System.Drawing.Size(183, 439)
        Me.RecipientsPanel.TabIndex = 38
        '
        'BtnDestinatarioTodos
        '
        Me.AllRecipientsButton.Appearance = Apariencia4
        Me.AllRecipientsButton.BackColor = System.Drawing.Color.Transparent
        Me.AllRecipientsButton.ConHover = True
        Me.AllRecipientsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllRecipientsButton.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.AllRecipientsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllRecipientsButton.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AllRecipientsButton.Image = Nothing
        Me.AllRecipientsButton.Location = New System.Drawing.Point(5, 396)
        Me.AllRecipientsButton.Name = "BtnDestinatarioTodos"
        Me.AllRecipientsButton.PressedAppearance = Apariencia4
        Me.AllRecipientsButton.Size = New System.Drawing.Size(171, 35)
        Me.AllRecipientsButton.TabIndex = 61
        Me.AllRecipientsButton.Text = "Todos"
        Me.AllRecipientsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllRecipientsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario9
        '
        Me.RecipientButton9.Appearance = Apariencia5
        Me.RecipientButton9.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton9.ConHover = True
        Me.RecipientButton9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton9.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton9.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton9.Image = Nothing
        Me.RecipientButton9.Location = New System.Drawing.Point(5, 346)
        Me.RecipientButton9.Name = "BtnDestinatario9"
        Me.RecipientButton9.PressedAppearance = Apariencia5
        Me.RecipientButton9.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton9.TabIndex = 60
        Me.RecipientButton9.Text = "Destinatario 9"
        Me.RecipientButton9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton9.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario8
        '
        Me.RecipientButton8.Appearance = Apariencia6
        Me.RecipientButton8.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton8.ConHover = True
        Me.RecipientButton8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton8.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton8.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton8.Image = Nothing
        Me.RecipientButton8.Location = New System.Drawing.Point(5, 306)
        Me.RecipientButton8.Name = "BtnDestinatario8"
        Me.RecipientButton8.PressedAppearance = Apariencia6
        Me.RecipientButton8.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton8.TabIndex = 59
        Me.RecipientButton8.Text = "Destinatario 8"
        Me.RecipientButton8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton8.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario7
        '
        Me.RecipientButton7.Appearance = Apariencia7
        Me.RecipientButton7.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton7.ConHover = True
        Me.RecipientButton7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton7.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton7.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton7.Image = Nothing
        Me.RecipientButton7.Location = New System.Drawing.Point(5, 266)
        Me.RecipientButton7.Name = "BtnDestinatario7"
        Me.RecipientButton7.PressedAppearance = Apariencia7
        Me.RecipientButton7.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton7.TabIndex = 58
        Me.RecipientButton7.Text = "Destinatario 7"
        Me.RecipientButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton7.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario6
        '
        Me.RecipientButton6.Appearance = Apariencia8
        Me.RecipientButton6.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton6.ConHover = True
        Me.RecipientButton6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton6.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton6.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton6.Image = Nothing
        Me.RecipientButton6.Location = New System.Drawing.Point(5, 226)
        Me.RecipientButton6.Name = "BtnDestinatario6"
        Me.RecipientButton6.PressedAppearance = Apariencia8
        Me.RecipientButton6.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton6.TabIndex = 57
        Me.RecipientButton6.Text = "Destinatario 6"
        Me.RecipientButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton6.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario5
        '
        Me.RecipientButton5.Appearance = Apariencia9
        Me.RecipientButton5.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton5.ConHover = True
        Me.RecipientButton5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton5.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton5.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton5.Image = Nothing
        Me.RecipientButton5.Location = New System.Drawing.Point(5, 186)
        Me.RecipientButton5.Name = "BtnDestinatario5"
        Me.RecipientButton5.PressedAppearance = Apariencia9
        Me.RecipientButton5.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton5.TabIndex = 56
        Me.RecipientButton5.Text = "Destinatario 5"
        Me.RecipientButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton5.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario4
        '
        Me.RecipientButton4.Appearance = Apariencia10
        Me.RecipientButton4.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton4.ConHover = True
        Me.RecipientButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton4.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton4.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton4.Image = Nothing
        Me.RecipientButton4.Location = New System.Drawing.Point(5, 146)
        Me.RecipientButton4.Name = "BtnDestinatario4"
        Me.RecipientButton4.PressedAppearance = Apariencia10
        Me.RecipientButton4.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton4.TabIndex = 55
        Me.RecipientButton4.Text = "Destinatario 4"
        Me.RecipientButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton4.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario3
        '
        Me.RecipientButton3.Appearance = Apariencia11
        Me.RecipientButton3.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton3.ConHover = True
        Me.RecipientButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton3.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton3.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton3.Image = Nothing
        Me.RecipientButton3.Location = New System.Drawing.Point(5, 106)
        Me.RecipientButton3.Name = "BtnDestinatario3"
        Me.RecipientButton3.PressedAppearance = Apariencia11
        Me.RecipientButton3.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton3.TabIndex = 54
        Me.RecipientButton3.Text = "Destinatario 3"
        Me.RecipientButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton3.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDestinatario2
        '
        Me.RecipientButton2.Appearance = Apariencia12
        Me.RecipientButton2.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton2.ConHover = True
        Me.RecipientButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton2.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton2.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton2.Image = Nothing
        Me.RecipientButton2.Location = New System.Drawing.Point(5, 65)
        Me.RecipientButton2.Name = "BtnDestinatario2"
        Me.RecipientButton2.PressedAppearance = Apariencia12
        Me.RecipientButton2.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton2.TabIndex = 53
        Me.RecipientButton2.Text = "Destinatario 2"
        Me.RecipientButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Enviar a"
        '
        'BtnDestinatario1
        '
        Me.RecipientButton1.Appearance = Apariencia13
        Me.RecipientButton1.BackColor = System.Drawing.Color.Transparent
        Me.RecipientButton1.ConHover = True
        Me.RecipientButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecipientButton1.EstiloVisual = Global.CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RecipientButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientButton1.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RecipientButton1.Image = Nothing
        Me.RecipientButton1.Location = New System.Drawing.Point(5, 25)
        Me.RecipientButton1.Name = "BtnDestinatario1"
        Me.RecipientButton1.PressedAppearance = Apariencia13
        Me.RecipientButton1.Size = New System.Drawing.Size(171, 35)
        Me.RecipientButton1.TabIndex = 51
        Me.RecipientButton1.Text = "Destinatario 1"
        Me.RecipientButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecipientButton1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTpvMensajesHandyEnvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 458)
        Me.KeyPreview = True
        Me.Name = "FormTpvMensajesHandyEnvio"
        Me.ShowInTaskbar = False
        Me.Text = "ENVÍO DE MENSAJES"
        Me.PanelPpal.ResumeLayout(False)
        Me.CancelPanel.ResumeLayout(False)
        Me.KeyboardPanel.ResumeLayout(False)
        CType(Me.MessageEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecipientsPanel.ResumeLayout(False)
        Me.RecipientsPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelPanel As System.Windows.Forms.Panel
    Friend Shadows WithEvents CancelButton As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardPanel As System.Windows.Forms.Panel
    Friend WithEvents MessageEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TouchKeyboard As Global.CapaUtil.zTecladoTactil
    Friend WithEvents RecipientsPanel As System.Windows.Forms.Panel
    Friend WithEvents AllRecipientsButton As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton9 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton8 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton7 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton6 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton5 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton4 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton3 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecipientButton2 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RecipientButton1 As Global.CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendButton As Global.CapaUtil.TellaNoBotonSinFoco
End Class
