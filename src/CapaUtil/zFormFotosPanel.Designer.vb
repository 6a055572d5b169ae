<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormFotosPanel
    Inherits FormBaseVisualConPie

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCancelar = New CapaRecursos.BotonNaranja()
        Me.TablaFotos = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAceptar = New CapaRecursos.BotonNaranja()
        Me.btnCapturar = New CapaRecursos.BotonNaranja()
        Me.btnBorrar = New CapaRecursos.BotonNaranja()
        Me.cmdVer = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnAceptar)
        Me.PanelPie.Controls.Add(Me.cmdVer)
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Controls.Add(Me.btnBorrar)
        Me.PanelPie.Controls.Add(Me.btnCapturar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 457)
        Me.PanelPie.Size = New System.Drawing.Size(721, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(721, 526)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = True
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(14, 15)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(140, 37)
        Me.btnCancelar.TabIndex = 29
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TablaFotos
        '
        Me.TablaFotos.AutoScroll = True
        Me.TablaFotos.ColumnCount = 5
        Me.TablaFotos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TablaFotos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TablaFotos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TablaFotos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TablaFotos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TablaFotos.Location = New System.Drawing.Point(6, 6)
        Me.TablaFotos.Name = "TablaFotos"
        Me.TablaFotos.RowCount = 4
        Me.TablaFotos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TablaFotos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TablaFotos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TablaFotos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TablaFotos.Size = New System.Drawing.Size(696, 431)
        Me.TablaFotos.TabIndex = 31
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.ConHover = True
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.btnAceptar.Image = Nothing
        Me.btnAceptar.Location = New System.Drawing.Point(584, 15)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(120, 37)
        Me.btnAceptar.TabIndex = 32
        Me.btnAceptar.Text = "ACEPTAR"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCapturar
        '
        Me.btnCapturar.BackColor = System.Drawing.Color.Transparent
        Me.btnCapturar.ConHover = True
        Me.btnCapturar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCapturar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCapturar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha
        Me.btnCapturar.Image = Nothing
        Me.btnCapturar.Location = New System.Drawing.Point(302, 15)
        Me.btnCapturar.Name = "btnCapturar"
        Me.btnCapturar.Size = New System.Drawing.Size(120, 37)
        Me.btnCapturar.TabIndex = 33
        Me.btnCapturar.Text = "AÑADIR"
        Me.btnCapturar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBorrar
        '
        Me.btnBorrar.BackColor = System.Drawing.Color.Transparent
        Me.btnBorrar.ConHover = True
        Me.btnBorrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBorrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha
        Me.btnBorrar.Image = Nothing
        Me.btnBorrar.Location = New System.Drawing.Point(175, 15)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(106, 37)
        Me.btnBorrar.TabIndex = 34
        Me.btnBorrar.Text = "BORRAR"
        Me.btnBorrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdVer
        '
        Me.cmdVer.BackColor = System.Drawing.Color.Transparent
        Me.cmdVer.ConHover = True
        Me.cmdVer.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVer.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha
        Me.cmdVer.Image = Nothing
        Me.cmdVer.Location = New System.Drawing.Point(443, 15)
        Me.cmdVer.Name = "cmdVer"
        Me.cmdVer.Size = New System.Drawing.Size(120, 37)
        Me.cmdVer.TabIndex = 35
        Me.cmdVer.Text = "VER"
        Me.cmdVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TablaFotos)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(708, 444)
        Me.Panel1.TabIndex = 32
        '
        'zFormFotosPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 526)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "zFormFotosPanel"
        Me.Text = "Panel de fotografías"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents TablaFotos As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents btnCapturar As CapaRecursos.BotonNaranja
    Friend WithEvents btnBorrar As CapaRecursos.BotonNaranja
    Friend WithEvents cmdVer As CapaRecursos.BotonNaranja
    Friend WithEvents Panel1 As Panel
End Class
