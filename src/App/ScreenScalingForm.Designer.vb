<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ScreenScalingForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ScreenOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.MaintenanceCheckBox = New System.Windows.Forms.CheckBox()
        Me.TpvCheckBox = New System.Windows.Forms.CheckBox()
        Me.SaveAndExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ScreenOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.SaveAndExitButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 247)
        Me.PanelPie.Size = New System.Drawing.Size(511, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(511, 316)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance7
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        CType(Me.HelpButton, CapaRecursos.BotonNaranja).ConHover = True
        CType(Me.HelpButton, CapaRecursos.BotonNaranja).DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.HelpButton, CapaRecursos.BotonNaranja).Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        CType(Me.HelpButton, CapaRecursos.BotonNaranja).Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(22, 13)
        Me.HelpButton.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpButton.Name = "TellaNoBotonAyuda"
        Me.HelpButton.PressedAppearance = Appearance7
        Me.HelpButton.Size = New System.Drawing.Size(101, 40)
        Me.HelpButton.TabIndex = 74
        CType(Me.HelpButton, CapaRecursos.BotonNaranja).Text = "Ayuda"
        CType(Me.HelpButton, CapaRecursos.BotonNaranja).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.MaintenanceCheckBox)
        Me.Panel2.Controls.Add(Me.TpvCheckBox)
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(503, 239)
        Me.Panel2.TabIndex = 73
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ScreenOptionSet)
        Me.GroupBox1.Location = New System.Drawing.Point(49, 61)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(403, 106)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Artículos en TPV"
        '
        'ScreenOptionSet
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ScreenOptionSet.Appearance = Appearance8
        Me.ScreenOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.ScreenOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ScreenOptionSet.CheckedIndex = 0
        Me.ScreenOptionSet.ItemAppearance = Appearance9
        ValueListItem9.DataValue = CType(False, Object)
        ValueListItem9.DisplayText = "Adaptar Tamaño (Botones Más Grandes)"
        ValueListItem10.DataValue = CType(True, Object)
        ValueListItem10.DisplayText = "Mantener Tamaño (Más Artículos)"
        Me.ScreenOptionSet.Items.Add(ValueListItem9)
        Me.ScreenOptionSet.Items.Add(ValueListItem10)
        Me.ScreenOptionSet.ItemSpacingVertical = 10
        Me.ScreenOptionSet.Location = New System.Drawing.Point(18, 29)
        Me.ScreenOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.ScreenOptionSet.Name = "TellaNoEditorOption1"
        Me.ScreenOptionSet.Size = New System.Drawing.Size(377, 61)
        Me.ScreenOptionSet.TabIndex = 73
        Me.ScreenOptionSet.Text = "Adaptar Tamaño (Botones Más Grandes)"
        '
        'MaintenanceCheckBox
        '
        Me.MaintenanceCheckBox.AutoSize = True
        Me.MaintenanceCheckBox.Location = New System.Drawing.Point(49, 196)
        Me.MaintenanceCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.MaintenanceCheckBox.Name = "CheckBoxMantenimientos"
        Me.MaintenanceCheckBox.Size = New System.Drawing.Size(198, 22)
        Me.MaintenanceCheckBox.TabIndex = 70
        Me.MaintenanceCheckBox.Text = "Adaptar Mantenimientos"
        Me.MaintenanceCheckBox.UseVisualStyleBackColor = True
        '
        'TpvCheckBox
        '
        Me.TpvCheckBox.AutoSize = True
        Me.TpvCheckBox.Location = New System.Drawing.Point(49, 19)
        Me.TpvCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TpvCheckBox.Name = "CheckBoxTPV"
        Me.TpvCheckBox.Size = New System.Drawing.Size(160, 22)
        Me.TpvCheckBox.TabIndex = 71
        Me.TpvCheckBox.Text = "Adaptar TPV y Caja"
        Me.TpvCheckBox.UseVisualStyleBackColor = True
        '
        'SaveAndExitButton
        '
        Me.SaveAndExitButton.Appearance = Appearance10
        Me.SaveAndExitButton.BackColor = System.Drawing.Color.Transparent
        CType(Me.SaveAndExitButton, CapaRecursos.BotonNaranja).ConHover = True
        CType(Me.SaveAndExitButton, CapaRecursos.BotonNaranja).DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveAndExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.SaveAndExitButton, CapaRecursos.BotonNaranja).Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        CType(Me.SaveAndExitButton, CapaRecursos.BotonNaranja).Image = Nothing
        Me.SaveAndExitButton.Location = New System.Drawing.Point(328, 13)
        Me.SaveAndExitButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SaveAndExitButton.Name = "btnGuardarYSalir"
        Me.SaveAndExitButton.PressedAppearance = Appearance10
        Me.SaveAndExitButton.Size = New System.Drawing.Size(159, 40)
        Me.SaveAndExitButton.TabIndex = 69
        CType(Me.SaveAndExitButton, CapaRecursos.BotonNaranja).Text = "Guardar y Salir"
        CType(Me.SaveAndExitButton, CapaRecursos.BotonNaranja).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveAndExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance11
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        CType(Me.CancelButton, CapaRecursos.BotonNaranja).ConHover = True
        CType(Me.CancelButton, CapaRecursos.BotonNaranja).DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.CancelButton, CapaRecursos.BotonNaranja).Icono = CapaRecursos.BotonNaranja.IconoBoton.Atras
        CType(Me.CancelButton, CapaRecursos.BotonNaranja).Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(146, 13)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance11
        Me.CancelButton.Size = New System.Drawing.Size(159, 40)
        Me.CancelButton.TabIndex = 68
        CType(Me.CancelButton, CapaRecursos.BotonNaranja).Text = "Cancelar"
        CType(Me.CancelButton, CapaRecursos.BotonNaranja).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ScreenScalingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 316)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormConfigEscaladoPantalla"
        Me.Text = "ADAPTACIÓN A RESOLUCIÓN DE PANTALLA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ScreenOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SaveAndExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TpvCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MaintenanceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ScreenOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
End Class
