<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReconectadoFusion
    Inherits FormBaseVisualConPie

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
        Me.lb_2 = New System.Windows.Forms.Label()
        Me.lb_1 = New System.Windows.Forms.Label()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.btnCancelar = New CapaRecursos.BotonNaranja()
        Me.btnAceptar = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Controls.Add(Me.btnAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 285)
        Me.PanelPie.Size = New System.Drawing.Size(734, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.lb_2)
        Me.PanelPpal.Controls.Add(Me.lb_1)
        Me.PanelPpal.Controls.Add(Me.lblAviso)
        Me.PanelPpal.Size = New System.Drawing.Size(734, 354)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.lblAviso, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.lb_1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.lb_2, 0)
        '
        'lb_2
        '
        Me.lb_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb_2.BackColor = System.Drawing.Color.White
        Me.lb_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_2.ForeColor = System.Drawing.Color.Black
        Me.lb_2.Location = New System.Drawing.Point(12, 204)
        Me.lb_2.Name = "lb_2"
        Me.lb_2.Size = New System.Drawing.Size(710, 65)
        Me.lb_2.TabIndex = 85
        Me.lb_2.Text = "2. AL ACEPTAR SE LANZARÁ UN PROCESO PARA TRASPASAR AL CENTRAL LAS VENTAS REALIZADA" &
    "S DURANTE LA DESCONEXIÓN"
        Me.lb_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_1
        '
        Me.lb_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb_1.BackColor = System.Drawing.Color.White
        Me.lb_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_1.ForeColor = System.Drawing.Color.Black
        Me.lb_1.Location = New System.Drawing.Point(12, 136)
        Me.lb_1.Name = "lb_1"
        Me.lb_1.Size = New System.Drawing.Size(710, 65)
        Me.lb_1.TabIndex = 84
        Me.lb_1.Text = "1. AL ACEPTAR SE MODIFICARÁN LOS CONTADORES DE LAS SERIES EN EL CENTRAL"
        Me.lb_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAviso
        '
        Me.lblAviso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAviso.BackColor = System.Drawing.Color.White
        Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAviso.Location = New System.Drawing.Point(12, 9)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(710, 122)
        Me.lblAviso.TabIndex = 83
        Me.lblAviso.Text = "SE HA DETECTADO QUE SU ENLACE CON 'XXX' VUELVE A FUNCIONAR CORRECTAMENTE." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TENGA PRESENTE DOS CONSIDERACIONES IM" &
    "PORTANTES PARA EL FUNCIONAMIENTO CORRECTO:"
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = True
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.ForeColor = System.Drawing.Color.Green
        Me.btnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.CANCELAR
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(115, 11)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(179, 45)
        Me.btnCancelar.TabIndex = 84
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.ConHover = True
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAceptar.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.Color.Red
        Me.btnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.btnAceptar.Image = Nothing
        Me.btnAceptar.Location = New System.Drawing.Point(439, 11)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(179, 45)
        Me.btnAceptar.TabIndex = 83
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormReconectadoFusion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 354)
        Me.Name = "FormReconectadoFusion"
        Me.Text = "ATENCIÓN"
        Me.TopMost = True
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lb_2 As Label
    Friend WithEvents lb_1 As Label
    Friend WithEvents lblAviso As Label
    Friend WithEvents btnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents btnAceptar As CapaRecursos.BotonNaranja
End Class
