<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class zFormParametrosListados
    Inherits FormBaseVisualConPie

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTituloListado = New System.Windows.Forms.Label()
        Me.BotonAceptar = New CapaRecursos.BotonNaranja()
        Me.BotonCancelar = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonAceptar)
        Me.PanelPie.Controls.Add(Me.BotonCancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 555)
        Me.PanelPie.Size = New System.Drawing.Size(898, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(898, 624)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblTituloListado)
        Me.Panel1.Location = New System.Drawing.Point(12, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(872, 531)
        Me.Panel1.TabIndex = 27
        '
        'lblTituloListado
        '
        Me.lblTituloListado.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblTituloListado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTituloListado.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTituloListado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTituloListado.Location = New System.Drawing.Point(7, 6)
        Me.lblTituloListado.Name = "lblTituloListado"
        Me.lblTituloListado.Size = New System.Drawing.Size(854, 26)
        Me.lblTituloListado.TabIndex = 0
        Me.lblTituloListado.Text = "TÍTULO DEL LISTADO"
        Me.lblTituloListado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonAceptar
        '
        Me.BotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BotonAceptar.ConHover = True
        Me.BotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BotonAceptar.Image = Nothing
        Me.BotonAceptar.Location = New System.Drawing.Point(744, 17)
        Me.BotonAceptar.Name = "BotonAceptar"
        Me.BotonAceptar.Size = New System.Drawing.Size(129, 32)
        Me.BotonAceptar.TabIndex = 29
        Me.BotonAceptar.Text = "Aceptar"
        Me.BotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonCancelar
        '
        Me.BotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BotonCancelar.ConHover = True
        Me.BotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BotonCancelar.Image = Nothing
        Me.BotonCancelar.Location = New System.Drawing.Point(19, 17)
        Me.BotonCancelar.Name = "BotonCancelar"
        Me.BotonCancelar.Size = New System.Drawing.Size(129, 32)
        Me.BotonCancelar.TabIndex = 28
        Me.BotonCancelar.Text = "Cancelar"
        Me.BotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zFormParametrosListados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 624)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "zFormParametrosListados"
        Me.ShowInTaskbar = False
        Me.Text = "PARÁMETROS DE SELECCIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BotonAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents BotonCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblTituloListado As Label
End Class
