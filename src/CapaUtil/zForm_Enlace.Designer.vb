<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zForm_Enlace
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
        Me.cmdAbrir = New CapaRecursos.BotonNaranja()
        Me.cmdCancelar = New CapaRecursos.BotonNaranja()
        Me.LB = New System.Windows.Forms.ListBox()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.cmdCancelar)
        Me.PanelPie.Controls.Add(Me.cmdAbrir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 486)
        Me.PanelPie.Size = New System.Drawing.Size(398, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LB)
        Me.PanelPpal.Size = New System.Drawing.Size(398, 555)
        Me.PanelPpal.Controls.SetChildIndex(Me.LB, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'cmdAbrir
        '
        Me.cmdAbrir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdAbrir.BackColor = System.Drawing.Color.Transparent
        Me.cmdAbrir.ConHover = True
        Me.cmdAbrir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbrir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdAbrir.Image = Nothing
        Me.cmdAbrir.Location = New System.Drawing.Point(242, 13)
        Me.cmdAbrir.Name = "cmdAbrir"
        Me.cmdAbrir.Size = New System.Drawing.Size(122, 45)
        Me.cmdAbrir.TabIndex = 75
        Me.cmdAbrir.Text = "Abrir"
        Me.cmdAbrir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdCancelar.BackColor = System.Drawing.Color.Transparent
        Me.cmdCancelar.ConHover = True
        Me.cmdCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdCancelar.Image = Nothing
        Me.cmdCancelar.Location = New System.Drawing.Point(32, 13)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(122, 45)
        Me.cmdCancelar.TabIndex = 76
        Me.cmdCancelar.Text = "Cancelar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB
        '
        Me.LB.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB.FormattingEnabled = True
        Me.LB.ItemHeight = 22
        Me.LB.Location = New System.Drawing.Point(33, 10)
        Me.LB.Name = "LB"
        Me.LB.Size = New System.Drawing.Size(332, 466)
        Me.LB.TabIndex = 77
        '
        'zForm_Enlace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 555)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(383, 151)
        Me.Name = "zForm_Enlace"
        Me.ShowInTaskbar = False
        Me.Text = "XXX"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdAbrir As CapaRecursos.BotonNaranja
    Friend WithEvents cmdCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents LB As ListBox
End Class
