<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormConversion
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
        Me.lblProgreso = New System.Windows.Forms.Label()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.Cancelar = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Cancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 159)
        Me.PanelPie.Size = New System.Drawing.Size(598, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.lblProgreso)
        Me.PanelPpal.Controls.Add(Me.lblAviso)
        Me.PanelPpal.Size = New System.Drawing.Size(598, 228)
        Me.PanelPpal.Controls.SetChildIndex(Me.lblAviso, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.lblProgreso, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'lblProgreso
        '
        Me.lblProgreso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProgreso.BackColor = System.Drawing.Color.White
        Me.lblProgreso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProgreso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgreso.ForeColor = System.Drawing.Color.Black
        Me.lblProgreso.Location = New System.Drawing.Point(9, 97)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(579, 43)
        Me.lblProgreso.TabIndex = 76
        Me.lblProgreso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAviso
        '
        Me.lblAviso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAviso.BackColor = System.Drawing.Color.White
        Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.Black
        Me.lblAviso.Location = New System.Drawing.Point(9, 15)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(580, 71)
        Me.lblAviso.TabIndex = 33
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cancelar
        '
        Me.Cancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Cancelar.BackColor = System.Drawing.Color.Transparent
        Me.Cancelar.ConHover = True
        Me.Cancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ic_cancel
        Me.Cancelar.Location = New System.Drawing.Point(227, 11)
        Me.Cancelar.Name = "Cancelar"
        Me.Cancelar.Size = New System.Drawing.Size(142, 45)
        Me.Cancelar.TabIndex = 82
        Me.Cancelar.Text = "CANCELAR"
        Me.Cancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zFormConversion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 228)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "zFormConversion"
        Me.Text = "CONVERSIÓN DE DATOS ENTRE VERSIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAviso As Label
    Friend WithEvents lblProgreso As System.Windows.Forms.Label
    Friend WithEvents Cancelar As CapaRecursos.BotonNaranja
End Class
