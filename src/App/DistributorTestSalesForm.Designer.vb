<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistributorTestSalesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ClearBatchesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ClearManagementCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ClearStockCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ClearSalesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ProcessLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ProcessLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 106)
        Me.PanelPie.Size = New System.Drawing.Size(584, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(584, 175)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'chk_lotes
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.ClearBatchesCheck.Appearance = Appearance1
        Me.ClearBatchesCheck.BackColor = System.Drawing.Color.Transparent
        Me.ClearBatchesCheck.BitAsociado = 0
        Me.ClearBatchesCheck.BloquearEdicion = False
        Me.ClearBatchesCheck.Location = New System.Drawing.Point(224, 50)
        Me.ClearBatchesCheck.Name = "chk_lotes"
        Me.ClearBatchesCheck.Size = New System.Drawing.Size(104, 24)
        Me.ClearBatchesCheck.TabIndex = 19
        Me.ClearBatchesCheck.Text = "Borrar Lotes"
        '
        'chk_borrargestion
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.ClearManagementCheck.Appearance = Appearance2
        Me.ClearManagementCheck.BackColor = System.Drawing.Color.Transparent
        Me.ClearManagementCheck.BitAsociado = 0
        Me.ClearManagementCheck.BloquearEdicion = False
        Me.ClearManagementCheck.Location = New System.Drawing.Point(407, 27)
        Me.ClearManagementCheck.Name = "chk_borrargestion"
        Me.ClearManagementCheck.Size = New System.Drawing.Size(151, 24)
        Me.ClearManagementCheck.TabIndex = 18
        Me.ClearManagementCheck.Text = "Borrar Datos Gestión"
        '
        'chk_stock
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.ClearStockCheck.Appearance = Appearance3
        Me.ClearStockCheck.BackColor = System.Drawing.Color.Transparent
        Me.ClearStockCheck.BitAsociado = 0
        Me.ClearStockCheck.BloquearEdicion = False
        Me.ClearStockCheck.Location = New System.Drawing.Point(224, 27)
        Me.ClearStockCheck.Name = "chk_stock"
        Me.ClearStockCheck.Size = New System.Drawing.Size(151, 24)
        Me.ClearStockCheck.TabIndex = 17
        Me.ClearStockCheck.Text = "Borrar Datos Stock"
        '
        'chk_borrarventas
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.ClearSalesCheck.Appearance = Appearance4
        Me.ClearSalesCheck.BackColor = System.Drawing.Color.Transparent
        Me.ClearSalesCheck.BitAsociado = 0
        Me.ClearSalesCheck.BloquearEdicion = False
        Me.ClearSalesCheck.Location = New System.Drawing.Point(20, 27)
        Me.ClearSalesCheck.Name = "chk_borrarventas"
        Me.ClearSalesCheck.Size = New System.Drawing.Size(189, 24)
        Me.ClearSalesCheck.TabIndex = 16
        Me.ClearSalesCheck.Text = "Borrar Ventas de Prueba"
        '
        'btn_ayuda
        '
        Me.HelpButton.Appearance = Appearance5
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(213, 18)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance5
        Me.HelpButton.Size = New System.Drawing.Size(157, 30)
        Me.HelpButton.TabIndex = 60
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'btn_borrar
        '
        Me.DeleteButton.Appearance = Appearance6
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(409, 18)
        Me.DeleteButton.Name = "btn_borrar"
        Me.DeleteButton.PressedAppearance = Appearance6
        Me.DeleteButton.Size = New System.Drawing.Size(157, 30)
        Me.DeleteButton.TabIndex = 14
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance7
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(17, 18)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance7
        Me.ExitButton.Size = New System.Drawing.Size(157, 30)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'lbl_proceso
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColor2 = System.Drawing.Color.Transparent
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderColor = System.Drawing.Color.Transparent
        Appearance8.BorderColor3DBase = System.Drawing.Color.Red
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 12.0!
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessLabel.Appearance = Appearance8
        Me.ProcessLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.ProcessLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessLabel.Location = New System.Drawing.Point(17, 21)
        Me.ProcessLabel.Name = "lbl_proceso"
        Me.ProcessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessLabel.Size = New System.Drawing.Size(549, 25)
        Me.ProcessLabel.TabIndex = 68
        Me.ProcessLabel.Text = "Texto de prueba. Texto de prueba. Texto de prueba. "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ClearBatchesCheck)
        Me.Panel1.Controls.Add(Me.ClearManagementCheck)
        Me.Panel1.Controls.Add(Me.ClearSalesCheck)
        Me.Panel1.Controls.Add(Me.ClearStockCheck)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(578, 100)
        Me.Panel1.TabIndex = 70
        '
        'FormBorradorVentasDIST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 175)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormBorradorVentasDIST"
        Me.ShowInTaskbar = False
        Me.Text = "BORRADOR PRUEBAS  DISTRIBUIDOR"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ProcessLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ClearBatchesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ClearManagementCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ClearStockCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ClearSalesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As Panel
End Class
