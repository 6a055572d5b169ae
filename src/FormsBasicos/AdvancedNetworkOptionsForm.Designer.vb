<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvancedNetworkOptionsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents InstanceLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UserEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InstanceEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ConnectionTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents PortEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PortLabel As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ConfirmButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PasswordEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UserEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InstanceEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.InstanceLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ConnectionTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.PortEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstanceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConnectionTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PortEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ConfirmButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 239)
        Me.PanelPie.Size = New System.Drawing.Size(718, 61)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(718, 300)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(683, 23)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Nombre Instancia SQL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Appearance = Appearance1
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.ConHover = True
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfirmButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ConfirmButton.Image = Nothing
        Me.ConfirmButton.Location = New System.Drawing.Point(341, 10)
        Me.ConfirmButton.Name = "Confirmar"
        Me.ConfirmButton.PressedAppearance = Appearance1
        Me.ConfirmButton.Size = New System.Drawing.Size(184, 39)
        Me.ConfirmButton.TabIndex = 97
        Me.ConfirmButton.Text = "Confirmar y Salir"
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfirmButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(80, 10)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(184, 39)
        Me.CancelButton.TabIndex = 96
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PasswordEditor
        '
        Me.PasswordEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordEditor.Location = New System.Drawing.Point(229, 157)
        Me.PasswordEditor.MaxLength = 50
        Me.PasswordEditor.Name = "txt_password"
        Me.PasswordEditor.Size = New System.Drawing.Size(238, 22)
        Me.PasswordEditor.TabIndex = 27
        '
        'UserEditor
        '
        Me.UserEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserEditor.Location = New System.Drawing.Point(229, 129)
        Me.UserEditor.MaxLength = 50
        Me.UserEditor.Name = "txt_usuario"
        Me.UserEditor.Size = New System.Drawing.Size(238, 22)
        Me.UserEditor.TabIndex = 26
        '
        'InstanceEditor
        '
        Me.InstanceEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstanceEditor.Location = New System.Drawing.Point(229, 102)
        Me.InstanceEditor.MaxLength = 50
        Me.InstanceEditor.Name = "txt_instancia"
        Me.InstanceEditor.Size = New System.Drawing.Size(238, 22)
        Me.InstanceEditor.TabIndex = 25
        '
        'UserLabel
        '
        Me.UserLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(72, 128)
        Me.UserLabel.Name = "lb_usuario"
        Me.UserLabel.Size = New System.Drawing.Size(151, 23)
        Me.UserLabel.TabIndex = 9
        Me.UserLabel.Text = "Usuario"
        Me.UserLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(72, 156)
        Me.PasswordLabel.Name = "lb_password"
        Me.PasswordLabel.Size = New System.Drawing.Size(151, 23)
        Me.PasswordLabel.TabIndex = 8
        Me.PasswordLabel.Text = "Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InstanceLabel
        '
        Me.InstanceLabel.BackColor = System.Drawing.Color.Transparent
        Me.InstanceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstanceLabel.Location = New System.Drawing.Point(72, 101)
        Me.InstanceLabel.Name = "lb_nombreinstancia"
        Me.InstanceLabel.Size = New System.Drawing.Size(151, 23)
        Me.InstanceLabel.TabIndex = 7
        Me.InstanceLabel.Text = "Nombre Instancia SQL"
        Me.InstanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PortEditor)
        Me.Panel1.Controls.Add(Me.PortLabel)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PasswordLabel)
        Me.Panel1.Controls.Add(Me.PasswordEditor)
        Me.Panel1.Controls.Add(Me.UserLabel)
        Me.Panel1.Controls.Add(Me.InstanceLabel)
        Me.Panel1.Controls.Add(Me.UserEditor)
        Me.Panel1.Controls.Add(Me.InstanceEditor)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(9, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 223)
        Me.Panel1.TabIndex = 99
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ConnectionTypeOption)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(75, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 52)
        Me.GroupBox1.TabIndex = 99
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Conexión SQL"
        '
        'ConnectionTypeOption
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ConnectionTypeOption.Appearance = Appearance3
        Me.ConnectionTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ConnectionTypeOption.BloquearEdicion = False
        Me.ConnectionTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ConnectionTypeOption.CheckedIndex = 1
        Me.ConnectionTypeOption.ItemAppearance = Appearance4
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance5
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Instancia"
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance6
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Puerto "
        Me.ConnectionTypeOption.Items.Add(ValueListItem1)
        Me.ConnectionTypeOption.Items.Add(ValueListItem2)
        Me.ConnectionTypeOption.ItemSpacingVertical = 2
        Me.ConnectionTypeOption.Location = New System.Drawing.Point(105, 20)
        Me.ConnectionTypeOption.Name = "TipoConexionDatosOption"
        Me.ConnectionTypeOption.Size = New System.Drawing.Size(268, 21)
        Me.ConnectionTypeOption.TabIndex = 58
        Me.ConnectionTypeOption.Text = "Puerto "
        Me.ConnectionTypeOption.TextIndentation = 2
        '
        'PortEditor
        '
        Me.PortEditor.Location = New System.Drawing.Point(229, 190)
        Me.PortEditor.Name = "PuertoDatosEditorNumerico"
        Me.PortEditor.Size = New System.Drawing.Size(93, 22)
        Me.PortEditor.TabIndex = 101
        Me.PortEditor.Value = 0
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(72, 194)
        Me.PortLabel.Name = "lb_Puerto"
        Me.PortLabel.Size = New System.Drawing.Size(80, 15)
        Me.PortLabel.TabIndex = 100
        Me.PortLabel.Text = "Puerto datos"
        '
        'FormOpcAvanOffline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 300)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormOpcAvanOffline"
        Me.ShowInTaskbar = False
        Me.Text = "ENVÍOS POR RED OPCIONES AVANZADAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstanceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ConnectionTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PortEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
