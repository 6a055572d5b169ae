<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SepaFieldsUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.OverwriteCheck = New System.Windows.Forms.CheckBox()
        Me.IBAN = New System.Windows.Forms.CheckBox()
        Me.Pais = New System.Windows.Forms.CheckBox()
        Me.DateMandateCheck = New System.Windows.Forms.CheckBox()
        Me.MandateCodeCheck = New System.Windows.Forms.CheckBox()
        Me.RecurringReceiptsCheck = New System.Windows.Forms.CheckBox()
        Me.UpdateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.UpdateButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 280)
        Me.PanelPie.Size = New System.Drawing.Size(481, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(481, 349)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Sobreescribir
        '
        Me.OverwriteCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OverwriteCheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverwriteCheck.Location = New System.Drawing.Point(30, 201)
        Me.OverwriteCheck.Name = "Sobreescribir"
        Me.OverwriteCheck.Size = New System.Drawing.Size(339, 22)
        Me.OverwriteCheck.TabIndex = 92
        Me.OverwriteCheck.Text = "Sobreescribir Datos Existentes"
        Me.OverwriteCheck.UseVisualStyleBackColor = True
        '
        'IBAN
        '
        Me.IBAN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IBAN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IBAN.Location = New System.Drawing.Point(30, 136)
        Me.IBAN.Name = "IBAN"
        Me.IBAN.Size = New System.Drawing.Size(339, 22)
        Me.IBAN.TabIndex = 90
        Me.IBAN.Text = "Calcular Prefijo IBAN"
        Me.IBAN.UseVisualStyleBackColor = True
        '
        'Pais
        '
        Me.Pais.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Pais.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pais.Location = New System.Drawing.Point(30, 108)
        Me.Pais.Name = "Pais"
        Me.Pais.Size = New System.Drawing.Size(339, 22)
        Me.Pais.TabIndex = 89
        Me.Pais.Text = "Código País (ES)"
        Me.Pais.UseVisualStyleBackColor = True
        '
        'FechaMandato
        '
        Me.DateMandateCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DateMandateCheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateMandateCheck.Location = New System.Drawing.Point(30, 80)
        Me.DateMandateCheck.Name = "FechaMandato"
        Me.DateMandateCheck.Size = New System.Drawing.Size(339, 22)
        Me.DateMandateCheck.TabIndex = 88
        Me.DateMandateCheck.Text = "Fecha Mandato"
        Me.DateMandateCheck.UseVisualStyleBackColor = True
        '
        'Mandato
        '
        Me.MandateCodeCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MandateCodeCheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MandateCodeCheck.Location = New System.Drawing.Point(30, 52)
        Me.MandateCodeCheck.Name = "Mandato"
        Me.MandateCodeCheck.Size = New System.Drawing.Size(339, 22)
        Me.MandateCodeCheck.TabIndex = 87
        Me.MandateCodeCheck.Text = "Código Mandato"
        Me.MandateCodeCheck.UseVisualStyleBackColor = True
        '
        'TipoRecibo
        '
        Me.RecurringReceiptsCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecurringReceiptsCheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecurringReceiptsCheck.Location = New System.Drawing.Point(30, 24)
        Me.RecurringReceiptsCheck.Name = "TipoRecibo"
        Me.RecurringReceiptsCheck.Size = New System.Drawing.Size(339, 22)
        Me.RecurringReceiptsCheck.TabIndex = 86
        Me.RecurringReceiptsCheck.Text = "Marcar Como Recibos Recurrentes Migrados"
        Me.RecurringReceiptsCheck.UseVisualStyleBackColor = True
        '
        'Actualizar
        '
        Me.UpdateButton.Appearance = Appearance8
        Me.UpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateButton.ConHover = True
        Me.UpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.UpdateButton.Image = Nothing
        Me.UpdateButton.Location = New System.Drawing.Point(321, 13)
        Me.UpdateButton.Name = "Actualizar"
        Me.UpdateButton.PressedAppearance = Appearance8
        Me.UpdateButton.Size = New System.Drawing.Size(122, 40)
        Me.UpdateButton.TabIndex = 85
        Me.UpdateButton.Text = "Actualizar"
        Me.UpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Cancelar
        '
        Me.CancelButton.Appearance = Appearance7
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(35, 13)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance7
        Me.CancelButton.Size = New System.Drawing.Size(122, 40)
        Me.CancelButton.TabIndex = 84
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.OverwriteCheck)
        Me.Panel1.Controls.Add(Me.RecurringReceiptsCheck)
        Me.Panel1.Controls.Add(Me.IBAN)
        Me.Panel1.Controls.Add(Me.MandateCodeCheck)
        Me.Panel1.Controls.Add(Me.Pais)
        Me.Panel1.Controls.Add(Me.DateMandateCheck)
        Me.Panel1.Location = New System.Drawing.Point(27, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(427, 261)
        Me.Panel1.TabIndex = 36
        '
        'FormUtilidadesClientesSEPA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(481, 349)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormUtilidadesClientesSEPA"
        Me.ShowInTaskbar = False
        Me.Text = "ACTUALIZACIÓN CAMPOS PARA RECIBOS SEPA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecurringReceiptsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents IBAN As System.Windows.Forms.CheckBox
    Friend WithEvents Pais As System.Windows.Forms.CheckBox
    Friend WithEvents DateMandateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MandateCodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OverwriteCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
