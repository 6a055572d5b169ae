<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClearPointsForm
	Inherits CapaUtil.FormBaseVisualConPie

	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ClearAllCheck = New CapaUtil.TellaNoEditorCheck()
        Me.FinalClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalClientButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InitialClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialClientButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PointsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HistoryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConnectionsLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.HistoryButton)
        Me.PanelPie.Controls.Add(Me.PointsButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 223)
        Me.PanelPie.Size = New System.Drawing.Size(547, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(547, 292)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'chk_todo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Me.ClearAllCheck.Appearance = Appearance1
        Me.ClearAllCheck.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllCheck.BitAsociado = 0
        Me.ClearAllCheck.BloquearEdicion = False
        Me.ClearAllCheck.Location = New System.Drawing.Point(12, 185)
        Me.ClearAllCheck.Name = "chk_todo"
        Me.ClearAllCheck.Size = New System.Drawing.Size(508, 19)
        Me.ClearAllCheck.TabIndex = 71
        Me.ClearAllCheck.Text = "Borrar todo si tener en cuenta el filtrado"
        '
        'txt_cliente_final
        '
        Me.FinalClientEditor.Location = New System.Drawing.Point(367, 152)
        Me.FinalClientEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.FinalClientEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FinalClientEditor.Name = "txt_cliente_final"
        Me.FinalClientEditor.Size = New System.Drawing.Size(111, 27)
        Me.FinalClientEditor.TabIndex = 68
        Me.FinalClientEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btn_cliente_final
        '
        Me.FinalClientButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientButton.CausesValidation = False
        Me.FinalClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientButton.Location = New System.Drawing.Point(483, 152)
        Me.FinalClientButton.Name = "btn_cliente_final"
        Me.FinalClientButton.Size = New System.Drawing.Size(42, 27)
        Me.FinalClientButton.TabIndex = 69
        Me.FinalClientButton.TabStop = False
        Me.FinalClientButton.Tag = "1"
        Me.FinalClientButton.Text = ". . ."
        Me.FinalClientButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(269, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 27)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Cliente Final"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_cliente_inicial
        '
        Me.InitialClientEditor.Location = New System.Drawing.Point(110, 152)
        Me.InitialClientEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.InitialClientEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitialClientEditor.Name = "txt_cliente_inicial"
        Me.InitialClientEditor.Size = New System.Drawing.Size(106, 27)
        Me.InitialClientEditor.TabIndex = 65
        Me.InitialClientEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btn_cliente_inicial
        '
        Me.InitialClientButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientButton.CausesValidation = False
        Me.InitialClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientButton.Location = New System.Drawing.Point(220, 152)
        Me.InitialClientButton.Name = "btn_cliente_inicial"
        Me.InitialClientButton.Size = New System.Drawing.Size(42, 27)
        Me.InitialClientButton.TabIndex = 66
        Me.InitialClientButton.TabStop = False
        Me.InitialClientButton.Tag = "1"
        Me.InitialClientButton.Text = ". . ."
        Me.InitialClientButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 27)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Cliente Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(517, 136)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "¡¡¡ ATENCIÓN !!!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESTA OPCIÓN SÓLO BORRA DATOS DE LA MÁQUINA LOCAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "¡¡¡ ATENCIÓN !!!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ayuda
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(152, 15)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(111, 36)
        Me.HelpButton.TabIndex = 15
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'btn_puntos
        '
        Me.PointsButton.Appearance = Appearance3
        Me.PointsButton.BackColor = System.Drawing.Color.Transparent
        Me.PointsButton.ConHover = True
        Me.PointsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PointsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.PointsButton.Image = Nothing
        Me.PointsButton.Location = New System.Drawing.Point(410, 15)
        Me.PointsButton.Name = "btn_puntos"
        Me.PointsButton.PressedAppearance = Appearance3
        Me.PointsButton.Size = New System.Drawing.Size(111, 36)
        Me.PointsButton.TabIndex = 13
        Me.PointsButton.Text = "Borrar Puntos"
        Me.PointsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PointsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btn_historico
        '
        Me.HistoryButton.Appearance = Appearance4
        Me.HistoryButton.BackColor = System.Drawing.Color.Transparent
        Me.HistoryButton.ConHover = True
        Me.HistoryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HistoryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.HistoryButton.Image = Nothing
        Me.HistoryButton.Location = New System.Drawing.Point(281, 15)
        Me.HistoryButton.Name = "btn_historico"
        Me.HistoryButton.PressedAppearance = Appearance4
        Me.HistoryButton.Size = New System.Drawing.Size(111, 36)
        Me.HistoryButton.TabIndex = 14
        Me.HistoryButton.Text = "Borrar Histórico"
        Me.HistoryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HistoryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance5
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(23, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(111, 36)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'lbl_conexiones
        '
        Me.ConnectionsLabel.AutoSize = True
        Me.ConnectionsLabel.BackColor = System.Drawing.Color.Transparent
        Me.ConnectionsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionsLabel.Location = New System.Drawing.Point(25, 13)
        Me.ConnectionsLabel.Name = "lbl_conexiones"
        Me.ConnectionsLabel.Size = New System.Drawing.Size(0, 15)
        Me.ConnectionsLabel.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ClearAllCheck)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.FinalClientEditor)
        Me.Panel1.Controls.Add(Me.ConnectionsLabel)
        Me.Panel1.Controls.Add(Me.FinalClientButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.InitialClientEditor)
        Me.Panel1.Controls.Add(Me.InitialClientButton)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(534, 211)
        Me.Panel1.TabIndex = 1
        '
        'FormPuntosBorrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 292)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormPuntosBorrar"
        Me.ShowInTaskbar = False
        Me.Text = "BORRADOR DE HISTÓRICO Y PUNTOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConnectionsLabel As Label
    Friend WithEvents HistoryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PointsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label8 As Label
    Friend WithEvents ClearAllCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents FinalClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As Label
    Friend WithEvents InitialClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel1 As Panel
End Class
