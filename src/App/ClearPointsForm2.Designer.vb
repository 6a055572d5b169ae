<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClearPointsForm2
    Inherits CapaUtil.FormBaseVisualConPie

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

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
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeletePointsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteHistoryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SelectAllCheck = New CapaUtil.TellaNoEditorCheck()
        Me.FinalClientAmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalClientButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InitialClientAmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialClientButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ConnectionsLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FinalClientAmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientAmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.DeleteHistoryButton)
        Me.PanelPie.Controls.Add(Me.DeletePointsButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 232)
        Me.PanelPie.Size = New System.Drawing.Size(751, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(751, 301)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(240, 15)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(111, 36)
        Me.HelpButton.TabIndex = 15
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'DeletePointsButton
        '
        Me.DeletePointsButton.Appearance = Appearance2
        Me.DeletePointsButton.BackColor = System.Drawing.Color.Transparent
        Me.DeletePointsButton.ConHover = True
        Me.DeletePointsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeletePointsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeletePointsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.DeletePointsButton.Image = Nothing
        Me.DeletePointsButton.Location = New System.Drawing.Point(556, 15)
        Me.DeletePointsButton.Name = "btn_puntos"
        Me.DeletePointsButton.PressedAppearance = Appearance2
        Me.DeletePointsButton.Size = New System.Drawing.Size(111, 36)
        Me.DeletePointsButton.TabIndex = 13
        Me.DeletePointsButton.Text = "Borrar Puntos"
        Me.DeletePointsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeletePointsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteHistoryButton
        '
        Me.DeleteHistoryButton.Appearance = Appearance3
        Me.DeleteHistoryButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteHistoryButton.ConHover = True
        Me.DeleteHistoryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteHistoryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteHistoryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.DeleteHistoryButton.Image = Nothing
        Me.DeleteHistoryButton.Location = New System.Drawing.Point(398, 15)
        Me.DeleteHistoryButton.Name = "btn_historico"
        Me.DeleteHistoryButton.PressedAppearance = Appearance3
        Me.DeleteHistoryButton.Size = New System.Drawing.Size(111, 36)
        Me.DeleteHistoryButton.TabIndex = 14
        Me.DeleteHistoryButton.Text = "Borrar Histórico"
        Me.DeleteHistoryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteHistoryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(82, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(111, 36)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SelectAllCheck
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Me.SelectAllCheck.Appearance = Appearance5
        Me.SelectAllCheck.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllCheck.BitAsociado = 0
        Me.SelectAllCheck.BloquearEdicion = False
        Me.SelectAllCheck.Location = New System.Drawing.Point(9, 194)
        Me.SelectAllCheck.Name = "chk_todo"
        Me.SelectAllCheck.Size = New System.Drawing.Size(372, 20)
        Me.SelectAllCheck.TabIndex = 71
        Me.SelectAllCheck.Text = "Borrar todo si tener en cuenta el filtrado"
        '
        'FinalClientAmountEditor
        '
        Me.FinalClientAmountEditor.Location = New System.Drawing.Point(470, 158)
        Me.FinalClientAmountEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.FinalClientAmountEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FinalClientAmountEditor.Name = "txt_cliente_final"
        Me.FinalClientAmountEditor.Size = New System.Drawing.Size(106, 27)
        Me.FinalClientAmountEditor.TabIndex = 68
        Me.FinalClientAmountEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FinalClientButton
        '
        Me.FinalClientButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientButton.CausesValidation = False
        Me.FinalClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientButton.Location = New System.Drawing.Point(581, 158)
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
        Me.Label1.Location = New System.Drawing.Point(373, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 27)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Cliente Final"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialClientAmountEditor
        '
        Me.InitialClientAmountEditor.Location = New System.Drawing.Point(104, 158)
        Me.InitialClientAmountEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.InitialClientAmountEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitialClientAmountEditor.Name = "txt_cliente_inicial"
        Me.InitialClientAmountEditor.Size = New System.Drawing.Size(106, 27)
        Me.InitialClientAmountEditor.TabIndex = 65
        Me.InitialClientAmountEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'InitialClientButton
        '
        Me.InitialClientButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientButton.CausesValidation = False
        Me.InitialClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientButton.Location = New System.Drawing.Point(214, 158)
        Me.InitialClientButton.Name = "btn_cliente_inicial"
        Me.InitialClientButton.Size = New System.Drawing.Size(42, 27)
        Me.InitialClientButton.TabIndex = 66
        Me.InitialClientButton.TabStop = False
        Me.InitialClientButton.Tag = "1"
        Me.InitialClientButton.Text = ". . ."
        Me.InitialClientButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 158)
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
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(730, 144)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "¡¡¡ ATENCIÓN !!!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESTA OPCIÓN SÓLO BORRA DATOS DE L" & _
            "A MÁQUINA LOCAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "¡¡¡ ATENCIÓN !!!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConnectionsLabel
        '
        Me.ConnectionsLabel.AutoSize = True
        Me.ConnectionsLabel.BackColor = System.Drawing.Color.Transparent
        Me.ConnectionsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionsLabel.Location = New System.Drawing.Point(22, 4)
        Me.ConnectionsLabel.Name = "lbl_conexiones"
        Me.ConnectionsLabel.Size = New System.Drawing.Size(0, 15)
        Me.ConnectionsLabel.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SelectAllCheck)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.FinalClientAmountEditor)
        Me.Panel1.Controls.Add(Me.ConnectionsLabel)
        Me.Panel1.Controls.Add(Me.FinalClientButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.InitialClientButton)
        Me.Panel1.Controls.Add(Me.InitialClientAmountEditor)
        Me.Panel1.Location = New System.Drawing.Point(9, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(733, 223)
        Me.Panel1.TabIndex = 1
        '
        'ClearPointsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 301)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormPuntosBorrarSDO"
        Me.ShowInTaskbar = False
        Me.Text = "BORRADOR DE HISTÓRICO Y PUNTOS CLIENTES SERVICIO A DOMICILIO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FinalClientAmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientAmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConnectionsLabel As System.Windows.Forms.Label
    Friend WithEvents DeleteHistoryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeletePointsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SelectAllCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents FinalClientAmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InitialClientAmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
