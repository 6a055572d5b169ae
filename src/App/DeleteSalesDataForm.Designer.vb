<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteSalesDataForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
Me.ResultMessageLabel = New Infragistics.Win.Misc.UltraLabel()
Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
Me.Panel1 = New System.Windows.Forms.Panel()
Me.DateButton = New CapaUtil.TellaNoBotonClick()
Me.DateToLabel = New System.Windows.Forms.Label()
Me.DateLimitLabel = New CapaUtil.TellaNoLabelFormat()
Me.Label6 = New System.Windows.Forms.Label()
Me.SeriesValueLabel = New CapaUtil.TellaNoLabelAsociado()
Me.SeriesButton = New CapaUtil.TellaNoBotonClick()
Me.TellaNoBotonSinFoco1 = New CapaUtil.TellaNoBotonSinFoco()
Me.PanelPie.SuspendLayout()
Me.PanelPpal.SuspendLayout()
Me.Panel1.SuspendLayout()
Me.SuspendLayout()
'
'PanelPie
'
Me.PanelPie.Controls.Add(Me.TellaNoBotonSinFoco1)
Me.PanelPie.Controls.Add(Me.DeleteButton)
Me.PanelPie.Controls.Add(Me.ExitButton)
Me.PanelPie.Location = New System.Drawing.Point(0, 143)
Me.PanelPie.Size = New System.Drawing.Size(695, 69)
'
'PanelPpal
'
Me.PanelPpal.Controls.Add(Me.Panel1)
Me.PanelPpal.Controls.Add(Me.ResultMessageLabel)
Me.PanelPpal.Size = New System.Drawing.Size(695, 212)
Me.PanelPpal.Controls.SetChildIndex(Me.ResultMessageLabel, 0)
Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
'
'DeleteButton
'
Me.DeleteButton.Appearance = Appearance1
Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
Me.DeleteButton.ConHover = True
Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
Me.DeleteButton.Image = Nothing
Me.DeleteButton.Location = New System.Drawing.Point(512, 13)
Me.DeleteButton.Name = "btnBorrar"
Me.DeleteButton.PressedAppearance = Appearance1
Me.DeleteButton.Size = New System.Drawing.Size(146, 40)
Me.DeleteButton.TabIndex = 70
Me.DeleteButton.Text = "BORRAR"
Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
'
'ExitButton
'
Me.ExitButton.Appearance = Appearance11
Me.ExitButton.BackColor = System.Drawing.Color.Transparent
Me.ExitButton.ConHover = True
Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
Me.ExitButton.Image = Nothing
Me.ExitButton.Location = New System.Drawing.Point(36, 13)
Me.ExitButton.Name = "btnSalir"
Me.ExitButton.PressedAppearance = Appearance11
Me.ExitButton.Size = New System.Drawing.Size(146, 40)
Me.ExitButton.TabIndex = 69
Me.ExitButton.Text = "SALIR"
Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
'
'ResultMessageLabel
'
Appearance3.BackColor = System.Drawing.Color.Black
Appearance3.BackColor2 = System.Drawing.Color.Black
Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
Appearance3.BorderColor = System.Drawing.Color.Transparent
Appearance3.BorderColor3DBase = System.Drawing.Color.RosyBrown
Appearance3.FontData.BoldAsString = "True"
Appearance3.FontData.Name = "Arial"
Appearance3.FontData.SizeInPoints = 12.0!
Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
Me.ResultMessageLabel.Appearance = Appearance3
Me.ResultMessageLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
Me.ResultMessageLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
Me.ResultMessageLabel.Location = New System.Drawing.Point(8, 105)
Me.ResultMessageLabel.Name = "MsgResultado"
Me.ResultMessageLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ResultMessageLabel.Size = New System.Drawing.Size(679, 33)
Me.ResultMessageLabel.TabIndex = 470
'
'Panel1
'
Me.Panel1.BackColor = System.Drawing.Color.White
Me.Panel1.Controls.Add(Me.DateButton)
Me.Panel1.Controls.Add(Me.DateToLabel)
Me.Panel1.Controls.Add(Me.DateLimitLabel)
Me.Panel1.Controls.Add(Me.Label6)
Me.Panel1.Controls.Add(Me.SeriesValueLabel)
Me.Panel1.Controls.Add(Me.SeriesButton)
Me.Panel1.Location = New System.Drawing.Point(8, 8)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(679, 90)
Me.Panel1.TabIndex = 471
'
'DateButton
'
Me.DateButton.BackColor = System.Drawing.Color.Transparent
Me.DateButton.CausesValidation = False
Me.DateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DateButton.Location = New System.Drawing.Point(566, 28)
Me.DateButton.Name = "btn_Fecha"
Me.DateButton.Size = New System.Drawing.Size(46, 23)
Me.DateButton.TabIndex = 453
Me.DateButton.TabStop = False
Me.DateButton.Tag = "1"
Me.DateButton.Text = ". . ."
Me.DateButton.UseVisualStyleBackColor = True
'
'DateToLabel
'
Me.DateToLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.DateToLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DateToLabel.Location = New System.Drawing.Point(353, 28)
Me.DateToLabel.Name = "lblFechaini"
Me.DateToLabel.Size = New System.Drawing.Size(103, 23)
Me.DateToLabel.TabIndex = 451
Me.DateToLabel.Text = "Fecha Hasta"
Me.DateToLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'DateLimitLabel
'
Me.DateLimitLabel.BackColor = System.Drawing.Color.WhiteSmoke
Me.DateLimitLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.DateLimitLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DateLimitLabel.Location = New System.Drawing.Point(476, 28)
Me.DateLimitLabel.Name = "FechaHasta"
Me.DateLimitLabel.Size = New System.Drawing.Size(84, 23)
Me.DateLimitLabel.TabIndex = 452
Me.DateLimitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.DateLimitLabel.Value = Nothing
Me.DateLimitLabel.VerFechaLimite = New Date(CType(0, Long))
'
'Label6
'
Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label6.Location = New System.Drawing.Point(54, 28)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(96, 23)
Me.Label6.TabIndex = 448
Me.Label6.Text = "Serie Venta"
Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'SeriesValueLabel
'
Me.SeriesValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
Me.SeriesValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.SeriesValueLabel.Cfg01_ControlEnlace = Nothing
Me.SeriesValueLabel.cfg02_TablaLectura = Nothing
Me.SeriesValueLabel.cfg03_ColumnaLectura = Nothing
Me.SeriesValueLabel.cfg04_ColumnaMostrar = Nothing
Me.SeriesValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SeriesValueLabel.Location = New System.Drawing.Point(177, 28)
Me.SeriesValueLabel.Name = "SerieFac"
Me.SeriesValueLabel.Size = New System.Drawing.Size(84, 23)
Me.SeriesValueLabel.TabIndex = 449
Me.SeriesValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.SeriesValueLabel.UseMnemonic = False
'
'SeriesButton
'
Me.SeriesButton.BackColor = System.Drawing.Color.Transparent
Me.SeriesButton.CausesValidation = False
Me.SeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SeriesButton.Location = New System.Drawing.Point(268, 28)
Me.SeriesButton.Name = "btn_Serie"
Me.SeriesButton.Size = New System.Drawing.Size(46, 23)
Me.SeriesButton.TabIndex = 450
Me.SeriesButton.TabStop = False
Me.SeriesButton.Tag = "1"
Me.SeriesButton.Text = ". . ."
Me.SeriesButton.UseVisualStyleBackColor = True
'
'TellaNoBotonSinFoco1
'
Me.TellaNoBotonSinFoco1.Appearance = Appearance4
Me.TellaNoBotonSinFoco1.BackColor = System.Drawing.Color.Transparent
Me.TellaNoBotonSinFoco1.ConHover = True
Me.TellaNoBotonSinFoco1.DialogResult = System.Windows.Forms.DialogResult.None
Me.TellaNoBotonSinFoco1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TellaNoBotonSinFoco1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
Me.TellaNoBotonSinFoco1.Image = Nothing
Me.TellaNoBotonSinFoco1.Location = New System.Drawing.Point(217, 13)
Me.TellaNoBotonSinFoco1.Name = "TellaNoBotonSinFoco1"
Me.TellaNoBotonSinFoco1.PressedAppearance = Appearance4
Me.TellaNoBotonSinFoco1.Size = New System.Drawing.Size(252, 40)
Me.TellaNoBotonSinFoco1.TabIndex = 71
Me.TellaNoBotonSinFoco1.Text = "BORRAR TODO 301/307"
Me.TellaNoBotonSinFoco1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.TellaNoBotonSinFoco1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
'
'DeleteSalesDataForm
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(695, 212)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Name = "FormBorrardatosGestionInterna"
Me.Text = "BORRADOR MOVIMIENTOS VENTAS DE GESTIÓN (INTERNA)"
Me.PanelPie.ResumeLayout(False)
Me.PanelPpal.ResumeLayout(False)
Me.Panel1.ResumeLayout(False)
Me.ResumeLayout(False)

End Sub

    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ResultMessageLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SeriesValueLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateToLabel As System.Windows.Forms.Label
    Friend WithEvents DateLimitLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TellaNoBotonSinFoco1 As CapaUtil.TellaNoBotonSinFoco
End Class
