<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConversionSINO
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConversionSINO))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.btn_aceptar = New CapaRecursos.BotonNaranja()
        Me.btn_cancelar = New CapaRecursos.BotonNaranja()
        Me.lb_estado = New Infragistics.Win.Misc.UltraLabel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btn_cancelar)
        Me.PanelPie.Controls.Add(Me.btn_aceptar)
        Me.PanelPie.Controls.Add(Me.lb_estado)
        Me.PanelPie.Location = New System.Drawing.Point(0, 287)
        Me.PanelPie.Size = New System.Drawing.Size(677, 93)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.lblAviso)
        Me.PanelPpal.Size = New System.Drawing.Size(677, 380)
        Me.PanelPpal.Controls.SetChildIndex(Me.lblAviso, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'lblAviso
        '
        Me.lblAviso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAviso.BackColor = System.Drawing.Color.White
        Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAviso.Location = New System.Drawing.Point(12, 10)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(653, 264)
        Me.lblAviso.TabIndex = 75
        Me.lblAviso.Text = resources.GetString("lblAviso.Text")
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_aceptar
        '
        Me.btn_aceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_aceptar.BackColor = System.Drawing.Color.Transparent
        Me.btn_aceptar.ConHover = True
        Me.btn_aceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_aceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_aceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.aceptarNaranja
        Me.btn_aceptar.Image = Nothing
        Me.btn_aceptar.Location = New System.Drawing.Point(467, 23)
        Me.btn_aceptar.Name = "btn_aceptar"
        Me.btn_aceptar.Size = New System.Drawing.Size(134, 45)
        Me.btn_aceptar.TabIndex = 80
        Me.btn_aceptar.Text = "Aceptar"
        Me.btn_aceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_cancelar
        '
        Me.btn_cancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_cancelar.BackColor = System.Drawing.Color.Transparent
        Me.btn_cancelar.ConHover = True
        Me.btn_cancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_cancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.cancelarNaranja
        Me.btn_cancelar.Image = Nothing
        Me.btn_cancelar.Location = New System.Drawing.Point(54, 23)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(142, 45)
        Me.btn_cancelar.TabIndex = 81
        Me.btn_cancelar.Text = "Cancelar"
        Me.btn_cancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_estado
        '
        Me.lb_estado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BackColor2 = System.Drawing.Color.Transparent
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lb_estado.Appearance = Appearance1
        Me.lb_estado.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lb_estado.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lb_estado.Location = New System.Drawing.Point(11, 16)
        Me.lb_estado.Name = "lb_estado"
        Me.lb_estado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lb_estado.Size = New System.Drawing.Size(653, 61)
        Me.lb_estado.TabIndex = 82
        '
        'FormConversionSINO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 380)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormConversionSINO"
        Me.ShowInTaskbar = False
        Me.Text = "¡ A T E N C I Ó N !"
        Me.TopMost = True
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents btn_cancelar As CapaRecursos.BotonNaranja
    Friend WithEvents btn_aceptar As CapaRecursos.BotonNaranja
    Friend WithEvents lb_estado As Infragistics.Win.Misc.UltraLabel
End Class
