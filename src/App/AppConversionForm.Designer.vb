<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AppConversionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConvertButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HospitalityGroup = New System.Windows.Forms.GroupBox()
        Me.HospitalityOption = New CapaUtil.TellaNoEditorOption()
        Me.ManagementGroup = New System.Windows.Forms.GroupBox()
        Me.ManagementOption = New CapaUtil.TellaNoEditorOption()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.BakeryGroup = New System.Windows.Forms.GroupBox()
        Me.BakeryOption = New CapaUtil.TellaNoEditorOption()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.HospitalityGroup.SuspendLayout()
        CType(Me.HospitalityOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ManagementGroup.SuspendLayout()
        CType(Me.ManagementOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BakeryGroup.SuspendLayout()
        CType(Me.BakeryOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ConvertButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.SendingLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 139)
        Me.PanelPie.Size = New System.Drawing.Size(437, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(437, 208)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'lbl_envio
        '
        Appearance57.BackColor = System.Drawing.Color.Transparent
        Appearance57.BackColor2 = System.Drawing.Color.Transparent
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance57.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance57.BorderColor = System.Drawing.Color.Transparent
        Appearance57.BorderColor3DBase = System.Drawing.Color.Red
        Appearance57.FontData.BoldAsString = "True"
        Appearance57.FontData.Name = "Arial"
        Appearance57.FontData.SizeInPoints = 12.0!
        Appearance57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance57.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance57.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance57
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.Location = New System.Drawing.Point(10, 13)
        Me.SendingLabel.Name = "lbl_envio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(415, 41)
        Me.SendingLabel.TabIndex = 65
        Me.SendingLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance58
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(10, 13)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance58
        Me.ExitButton.Size = New System.Drawing.Size(122, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'btn_convertir
        '
        Me.ConvertButton.Appearance = Appearance72
        Me.ConvertButton.BackColor = System.Drawing.Color.Transparent
        Me.ConvertButton.ConHover = True
        Me.ConvertButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConvertButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvertButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.ConvertButton.Image = Nothing
        Me.ConvertButton.Location = New System.Drawing.Point(259, 13)
        Me.ConvertButton.Name = "btn_convertir"
        Me.ConvertButton.PressedAppearance = Appearance72
        Me.ConvertButton.Size = New System.Drawing.Size(165, 40)
        Me.ConvertButton.TabIndex = 6
        Me.ConvertButton.Text = "CONVERTIR"
        Me.ConvertButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConvertButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btn_ayuda
        '
        Me.HelpButton.Appearance = Appearance53
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(146, 13)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance53
        Me.HelpButton.Size = New System.Drawing.Size(99, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'gp_hosteleria
        '
        Me.HospitalityGroup.Controls.Add(Me.HospitalityOption)
        Me.HospitalityGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HospitalityGroup.Location = New System.Drawing.Point(8, 6)
        Me.HospitalityGroup.Name = "gp_hosteleria"
        Me.HospitalityGroup.Size = New System.Drawing.Size(195, 119)
        Me.HospitalityGroup.TabIndex = 67
        Me.HospitalityGroup.TabStop = False
        Me.HospitalityGroup.Text = "Aplicaciones de Destino"
        '
        'opt_hos
        '
        Appearance54.BackColorDisabled = System.Drawing.Color.Transparent
        Me.HospitalityOption.Appearance = Appearance54
        Me.HospitalityOption.BackColor = System.Drawing.Color.Transparent
        Me.HospitalityOption.BloquearEdicion = False
        Me.HospitalityOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.HospitalityOption.CheckedIndex = 0
        Me.HospitalityOption.ItemAppearance = Appearance55
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Hostelería"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Servicio a Domicilio"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "Pubs y Discotecas"
        Me.HospitalityOption.Items.Add(ValueListItem1)
        Me.HospitalityOption.Items.Add(ValueListItem2)
        Me.HospitalityOption.Items.Add(ValueListItem3)
        Me.HospitalityOption.ItemSpacingHorizontal = 5
        Me.HospitalityOption.ItemSpacingVertical = 10
        Me.HospitalityOption.Location = New System.Drawing.Point(14, 21)
        Me.HospitalityOption.Name = "opt_hos"
        Me.HospitalityOption.Size = New System.Drawing.Size(175, 77)
        Me.HospitalityOption.TabIndex = 73
        Me.HospitalityOption.Text = "Hostelería"
        '
        'gp_gestion
        '
        Me.ManagementGroup.Controls.Add(Me.ManagementOption)
        Me.ManagementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementGroup.Location = New System.Drawing.Point(209, 6)
        Me.ManagementGroup.Name = "gp_gestion"
        Me.ManagementGroup.Size = New System.Drawing.Size(214, 119)
        Me.ManagementGroup.TabIndex = 75
        Me.ManagementGroup.TabStop = False
        Me.ManagementGroup.Text = "Aplicaciones de Destino"
        '
        'opt_gestion2
        '
        Appearance56.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ManagementOption.Appearance = Appearance56
        Me.ManagementOption.BackColor = System.Drawing.Color.Transparent
        Me.ManagementOption.BloquearEdicion = False
        Me.ManagementOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ManagementOption.CheckedIndex = 0
        Me.ManagementOption.ItemAppearance = Appearance60
        ValueListItem4.DataValue = CType(0, Short)
        ValueListItem4.DisplayText = "Comercio y Gestión"
        ValueListItem5.DataValue = CType(1, Short)
        ValueListItem5.DisplayText = "Panaderías"
        ValueListItem6.DataValue = CType(2, Short)
        ValueListItem6.DisplayText = "Panaderías y Gestión"
        Me.ManagementOption.Items.Add(ValueListItem4)
        Me.ManagementOption.Items.Add(ValueListItem5)
        Me.ManagementOption.Items.Add(ValueListItem6)
        Me.ManagementOption.ItemSpacingHorizontal = 5
        Me.ManagementOption.ItemSpacingVertical = 10
        Me.ManagementOption.Location = New System.Drawing.Point(24, 21)
        Me.ManagementOption.Name = "opt_gestion2"
        Me.ManagementOption.Size = New System.Drawing.Size(184, 77)
        Me.ManagementOption.TabIndex = 74
        Me.ManagementOption.Text = "Comercio y Gestión"
        '
        'gp_Panaderias
        '
        Me.BakeryGroup.Controls.Add(Me.BakeryOption)
        Me.BakeryGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BakeryGroup.Location = New System.Drawing.Point(121, 6)
        Me.BakeryGroup.Name = "gp_Panaderias"
        Me.BakeryGroup.Size = New System.Drawing.Size(195, 119)
        Me.BakeryGroup.TabIndex = 76
        Me.BakeryGroup.TabStop = False
        Me.BakeryGroup.Text = "Aplicaciones de Destino"
        '
        'opt_Pan
        '
        Appearance62.BackColorDisabled = System.Drawing.Color.Transparent
        Me.BakeryOption.Appearance = Appearance62
        Me.BakeryOption.BackColor = System.Drawing.Color.Transparent
        Me.BakeryOption.BloquearEdicion = False
        Me.BakeryOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.BakeryOption.CheckedIndex = 0
        Me.BakeryOption.ItemAppearance = Appearance59
        ValueListItem7.DataValue = CType(0, Short)
        ValueListItem7.DisplayText = "Panaderías y Gestión"
        Me.BakeryOption.Items.Add(ValueListItem7)
        Me.BakeryOption.ItemSpacingHorizontal = 5
        Me.BakeryOption.ItemSpacingVertical = 10
        Me.BakeryOption.Location = New System.Drawing.Point(14, 21)
        Me.BakeryOption.Name = "opt_Pan"
        Me.BakeryOption.Size = New System.Drawing.Size(175, 77)
        Me.BakeryOption.TabIndex = 73
        Me.BakeryOption.Text = "Panaderías y Gestión"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ManagementGroup)
        Me.Panel1.Controls.Add(Me.BakeryGroup)
        Me.Panel1.Controls.Add(Me.HospitalityGroup)
        Me.Panel1.Location = New System.Drawing.Point(3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(430, 133)
        Me.Panel1.TabIndex = 77
        '
        'FormCambioApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 208)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormCambioApp"
        Me.ShowInTaskbar = False
        Me.Text = "CONVERSIÓN DE APLICACIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.HospitalityGroup.ResumeLayout(False)
        CType(Me.HospitalityOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ManagementGroup.ResumeLayout(False)
        CType(Me.ManagementOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BakeryGroup.ResumeLayout(False)
        CType(Me.BakeryOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ConvertButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents HospitalityGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents HospitalityOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ManagementGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ManagementOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents BakeryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BakeryOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
