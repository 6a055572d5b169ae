<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DataUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim LApp1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LApp2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LApp3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LApp4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LApp5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LApp6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim valueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TactileKeyboard = New CapaUtil.zTecladoTactil()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.InstanceValueLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MachineValueLabel = New System.Windows.Forms.Label()
        Me.ConnectionTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ConnectionTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.UpdateButton)
        Me.PanelPie.Controls.Add(Me.ProcessingLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 111)
        Me.PanelPie.Size = New System.Drawing.Size(635, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TactileKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(635, 180)
        Me.PanelPpal.Controls.SetChildIndex(Me.TactileKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'lbl_procesando
        '
        LApp1.BackColor = System.Drawing.Color.Transparent
        LApp1.BackColor2 = System.Drawing.Color.Transparent
        LApp1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        LApp1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        LApp1.BorderColor = System.Drawing.Color.Transparent
        LApp1.BorderColor3DBase = System.Drawing.Color.Red
        LApp1.FontData.BoldAsString = "True"
        LApp1.FontData.Name = "Arial"
        LApp1.FontData.SizeInPoints = 12.0!
        LApp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        LApp1.TextHAlign = Infragistics.Win.HAlign.Left
        LApp1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = LApp1
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessingLabel.Location = New System.Drawing.Point(17, 20)
        Me.ProcessingLabel.Name = "lbl_procesando"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(600, 27)
        Me.ProcessingLabel.TabIndex = 67
        Me.ProcessingLabel.Text = "Procesando Datos..."
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 23)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Máquina Origen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ztecladotac
        '
        Me.TactileKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TactileKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TactileKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactileKeyboard.Location = New System.Drawing.Point(5, 286)
        Me.TactileKeyboard.Name = "ztecladotac"
        Me.TactileKeyboard.Size = New System.Drawing.Size(624, 249)
        Me.TactileKeyboard.TabIndex = 68
        Me.TactileKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TactileKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TactileKeyboard.zControlTexto = Nothing
        Me.TactileKeyboard.zCursores = False
        Me.TactileKeyboard.zEntradaTexto = True
        Me.TactileKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TactileKeyboard.zPosicionFija = True
        Me.TactileKeyboard.zTitulo = "Descripción Teclado"
        Me.TactileKeyboard.zVisualizarTitulo = False
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = LApp2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(17, 16)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = LApp2
        Me.ExitButton.Size = New System.Drawing.Size(126, 35)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'btn_leer_datos
        '
        Me.UpdateButton.Appearance = LApp3
        Me.UpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateButton.ConHover = True
        Me.UpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.UpdateButton.Image = Nothing
        Me.UpdateButton.Location = New System.Drawing.Point(398, 16)
        Me.UpdateButton.Name = "btn_leer_datos"
        Me.UpdateButton.PressedAppearance = LApp3
        Me.UpdateButton.Size = New System.Drawing.Size(219, 35)
        Me.UpdateButton.TabIndex = 6
        Me.UpdateButton.Text = "ACTUALIZAR DATOS"
        Me.UpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btn_ayuda
        '
        Me.HelpButton.Appearance = LApp4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(221, 16)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = LApp4
        Me.HelpButton.Size = New System.Drawing.Size(99, 35)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ConnectionTypeOption)
        Me.Panel1.Controls.Add(Me.InstanceValueLabel)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.MachineValueLabel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 98)
        Me.Panel1.TabIndex = 67
        '
        'lb_instancia
        '
        Me.InstanceValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InstanceValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InstanceValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstanceValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InstanceValueLabel.Location = New System.Drawing.Point(127, 39)
        Me.InstanceValueLabel.Name = "lb_instancia"
        Me.InstanceValueLabel.Size = New System.Drawing.Size(484, 23)
        Me.InstanceValueLabel.TabIndex = 89
        Me.InstanceValueLabel.Text = "Parámetros Comunicaciones"
        Me.InstanceValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 23)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Instancia SQL"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_maquina
        '
        Me.MachineValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MachineValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MachineValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MachineValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MachineValueLabel.Location = New System.Drawing.Point(127, 9)
        Me.MachineValueLabel.Name = "lb_maquina"
        Me.MachineValueLabel.Size = New System.Drawing.Size(484, 23)
        Me.MachineValueLabel.TabIndex = 87
        Me.MachineValueLabel.Text = "Parámetros Comunicaciones"
        Me.MachineValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TipoTellaNoEditorOption
        '
        LApp5.BackColorDisabled = System.Drawing.Color.Transparent
        LApp5.FontData.BoldAsString = "True"
        LApp5.FontData.Name = "Arial"
        LApp5.FontData.SizeInPoints = 9.0!
        Me.ConnectionTypeOption.Appearance = LApp5
        Me.ConnectionTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ConnectionTypeOption.BloquearEdicion = False
        Me.ConnectionTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ConnectionTypeOption.CheckedIndex = 0
        Me.ConnectionTypeOption.ItemAppearance = LApp6
        valueListItem3.DataValue = 0
        valueListItem3.DisplayText = "Por copia de seguridad"
        valueListItem4.DataValue = 1
        valueListItem4.DisplayText = "Por paquete de datos"
        Me.ConnectionTypeOption.Items.Add(valueListItem3)
        Me.ConnectionTypeOption.Items.Add(valueListItem4)
        Me.ConnectionTypeOption.ItemSpacingHorizontal = 2
        Me.ConnectionTypeOption.ItemSpacingVertical = 2
        Me.ConnectionTypeOption.Location = New System.Drawing.Point(153, 69)
        Me.ConnectionTypeOption.Name = "TipoTellaNoEditorOption"
        Me.ConnectionTypeOption.Size = New System.Drawing.Size(417, 24)
        Me.ConnectionTypeOption.TabIndex = 90
        Me.ConnectionTypeOption.Text = "Por copia de seguridad"
        '
        'FormActualizarDatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 180)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormActualizarDatos"
        Me.ShowInTaskbar = False
        Me.Text = "ACTUALIZAR DATOS DEL CENTRAL EN EL TERMINAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.ConnectionTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TactileKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MachineValueLabel As Label
    Friend WithEvents InstanceValueLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ConnectionTypeOption As CapaUtil.TellaNoEditorOption
End Class
