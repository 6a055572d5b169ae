<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CopyTerminalForm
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
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AuxPrintersOption = New CapaUtil.TellaNoEditorCheck()
        Me.HappyHourOption = New CapaUtil.TellaNoEditorCheck()
        Me.EmployeesOption = New CapaUtil.TellaNoEditorCheck()
        Me.GeneralDataOption = New CapaUtil.TellaNoEditorCheck()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 189)
        Me.PanelPie.Size = New System.Drawing.Size(607, 55)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(607, 244)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AuxPrintersOption)
        Me.Panel1.Controls.Add(Me.HappyHourOption)
        Me.Panel1.Controls.Add(Me.EmployeesOption)
        Me.Panel1.Controls.Add(Me.GeneralDataOption)
        Me.Panel1.Location = New System.Drawing.Point(6, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(594, 164)
        Me.Panel1.TabIndex = 26
        '
        'AuxPrintersOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.AuxPrintersOption.Appearance = Appearance1
        Me.AuxPrintersOption.BackColor = System.Drawing.Color.Transparent
        Me.AuxPrintersOption.BitAsociado = 0
        Me.AuxPrintersOption.BloquearEdicion = False
        Me.AuxPrintersOption.Location = New System.Drawing.Point(262, 81)
        Me.AuxPrintersOption.Name = "Opc4"
        Me.AuxPrintersOption.Size = New System.Drawing.Size(312, 27)
        Me.AuxPrintersOption.TabIndex = 3
        Me.AuxPrintersOption.Text = "Configuración Impresoras Auxiliares"
        '
        'HappyHourOption
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.HappyHourOption.Appearance = Appearance2
        Me.HappyHourOption.BackColor = System.Drawing.Color.Transparent
        Me.HappyHourOption.BitAsociado = 0
        Me.HappyHourOption.BloquearEdicion = False
        Me.HappyHourOption.Location = New System.Drawing.Point(262, 34)
        Me.HappyHourOption.Name = "Opc3"
        Me.HappyHourOption.Size = New System.Drawing.Size(225, 27)
        Me.HappyHourOption.TabIndex = 2
        Me.HappyHourOption.Text = "Configuración Hora Feliz"
        '
        'EmployeesOption
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.EmployeesOption.Appearance = Appearance3
        Me.EmployeesOption.BackColor = System.Drawing.Color.Transparent
        Me.EmployeesOption.BitAsociado = 0
        Me.EmployeesOption.BloquearEdicion = False
        Me.EmployeesOption.Location = New System.Drawing.Point(31, 81)
        Me.EmployeesOption.Name = "Opc2"
        Me.EmployeesOption.Size = New System.Drawing.Size(225, 27)
        Me.EmployeesOption.TabIndex = 1
        Me.EmployeesOption.Text = "Empleados por Terminal"
        '
        'GeneralDataOption
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Me.GeneralDataOption.Appearance = Appearance4
        Me.GeneralDataOption.BackColor = System.Drawing.Color.Transparent
        Me.GeneralDataOption.BitAsociado = 0
        Me.GeneralDataOption.BloquearEdicion = False
        Me.GeneralDataOption.Location = New System.Drawing.Point(31, 34)
        Me.GeneralDataOption.Name = "Opc1"
        Me.GeneralDataOption.Size = New System.Drawing.Size(225, 27)
        Me.GeneralDataOption.TabIndex = 0
        Me.GeneralDataOption.Text = "Datos Generales"
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance5
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(102, 11)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance5
        Me.CancelButton.Size = New System.Drawing.Size(125, 30)
        Me.CancelButton.TabIndex = 103
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance6
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(378, 11)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance6
        Me.AcceptButton.Size = New System.Drawing.Size(125, 30)
        Me.AcceptButton.TabIndex = 104
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormSeleccionCopiaTerminal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(607, 244)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormSeleccionCopiaTerminal"
        Me.ShowInTaskbar = False
        Me.Text = "COPIAR TERMINAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GeneralDataOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AuxPrintersOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents HappyHourOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EmployeesOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
End Class
