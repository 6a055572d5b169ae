<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormSelecOpciones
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
        Me.PanelOpciones = New System.Windows.Forms.Panel()
        Me.BtnOpcion4 = New CapaRecursos.BotonGris()
        Me.BtnOpcion5 = New CapaRecursos.BotonGris()
        Me.BtnOpcion2 = New CapaRecursos.BotonGris()
        Me.BtnOpcion1 = New CapaRecursos.BotonGris()
        Me.BtnOpcion3 = New CapaRecursos.BotonGris()
        Me.BtnCancelar = New CapaRecursos.BotonNaranja()
        Me.LabelExplicacion = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelOpciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BtnCancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 393)
        Me.PanelPie.Size = New System.Drawing.Size(272, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LabelExplicacion)
        Me.PanelPpal.Controls.Add(Me.PanelOpciones)
        Me.PanelPpal.Size = New System.Drawing.Size(272, 462)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelOpciones, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LabelExplicacion, 0)
        '
        'PanelOpciones
        '
        Me.PanelOpciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelOpciones.AutoSize = True
        Me.PanelOpciones.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelOpciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelOpciones.Controls.Add(Me.BtnOpcion4)
        Me.PanelOpciones.Controls.Add(Me.BtnOpcion5)
        Me.PanelOpciones.Controls.Add(Me.BtnOpcion2)
        Me.PanelOpciones.Controls.Add(Me.BtnOpcion1)
        Me.PanelOpciones.Controls.Add(Me.BtnOpcion3)
        Me.PanelOpciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelOpciones.Location = New System.Drawing.Point(5, 99)
        Me.PanelOpciones.Name = "PanelOpciones"
        Me.PanelOpciones.Size = New System.Drawing.Size(262, 288)
        Me.PanelOpciones.TabIndex = 18
        '
        'BtnOpcion4
        '
        Me.BtnOpcion4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpcion4.BackColor = System.Drawing.Color.Transparent
        Me.BtnOpcion4.ConFoco = False
        Me.BtnOpcion4.ConHover = True
        Me.BtnOpcion4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpcion4.Letra = ""
        Me.BtnOpcion4.Location = New System.Drawing.Point(6, 174)
        Me.BtnOpcion4.Name = "BtnOpcion4"
        Me.BtnOpcion4.Size = New System.Drawing.Size(249, 50)
        Me.BtnOpcion4.TabIndex = 21
        Me.BtnOpcion4.Text = "Opcion4"
        Me.BtnOpcion4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnOpcion5
        '
        Me.BtnOpcion5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpcion5.BackColor = System.Drawing.Color.Transparent
        Me.BtnOpcion5.ConFoco = False
        Me.BtnOpcion5.ConHover = True
        Me.BtnOpcion5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpcion5.Letra = ""
        Me.BtnOpcion5.Location = New System.Drawing.Point(6, 231)
        Me.BtnOpcion5.Name = "BtnOpcion5"
        Me.BtnOpcion5.Size = New System.Drawing.Size(249, 50)
        Me.BtnOpcion5.TabIndex = 22
        Me.BtnOpcion5.Text = "Opcion5"
        Me.BtnOpcion5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnOpcion2
        '
        Me.BtnOpcion2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpcion2.BackColor = System.Drawing.Color.Transparent
        Me.BtnOpcion2.ConFoco = False
        Me.BtnOpcion2.ConHover = True
        Me.BtnOpcion2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpcion2.Letra = ""
        Me.BtnOpcion2.Location = New System.Drawing.Point(6, 61)
        Me.BtnOpcion2.Name = "BtnOpcion2"
        Me.BtnOpcion2.Size = New System.Drawing.Size(249, 50)
        Me.BtnOpcion2.TabIndex = 19
        Me.BtnOpcion2.Text = "Opcion2"
        Me.BtnOpcion2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnOpcion1
        '
        Me.BtnOpcion1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpcion1.BackColor = System.Drawing.Color.Transparent
        Me.BtnOpcion1.ConFoco = False
        Me.BtnOpcion1.ConHover = True
        Me.BtnOpcion1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpcion1.Letra = ""
        Me.BtnOpcion1.Location = New System.Drawing.Point(6, 5)
        Me.BtnOpcion1.Name = "BtnOpcion1"
        Me.BtnOpcion1.Size = New System.Drawing.Size(249, 50)
        Me.BtnOpcion1.TabIndex = 18
        Me.BtnOpcion1.Text = "Opcion1"
        Me.BtnOpcion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnOpcion3
        '
        Me.BtnOpcion3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpcion3.BackColor = System.Drawing.Color.Transparent
        Me.BtnOpcion3.ConFoco = False
        Me.BtnOpcion3.ConHover = True
        Me.BtnOpcion3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpcion3.Letra = ""
        Me.BtnOpcion3.Location = New System.Drawing.Point(6, 117)
        Me.BtnOpcion3.Name = "BtnOpcion3"
        Me.BtnOpcion3.Size = New System.Drawing.Size(249, 50)
        Me.BtnOpcion3.TabIndex = 20
        Me.BtnOpcion3.Text = "Opcion3"
        Me.BtnOpcion3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelar.ConHover = True
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnCancelar.Image = Nothing
        Me.BtnCancelar.Location = New System.Drawing.Point(80, 12)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(122, 45)
        Me.BtnCancelar.TabIndex = 18
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelExplicacion
        '
        Me.LabelExplicacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelExplicacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelExplicacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExplicacion.Location = New System.Drawing.Point(5, 8)
        Me.LabelExplicacion.Name = "LabelExplicacion"
        Me.LabelExplicacion.Size = New System.Drawing.Size(262, 85)
        Me.LabelExplicacion.TabIndex = 19
        Me.LabelExplicacion.Text = "Explicación para que el usuario sepa que si pulsa el botón rojo se autodestruirá " &
    "el TPV."
        Me.LabelExplicacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zFormSelecOpciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 462)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "zFormSelecOpciones"
        Me.ShowInTaskbar = False
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.PanelOpciones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelOpciones As Panel
    Friend WithEvents BtnOpcion2 As CapaRecursos.BotonGris
    Friend WithEvents BtnOpcion1 As CapaRecursos.BotonGris
    Friend WithEvents BtnOpcion3 As CapaRecursos.BotonGris
    Friend WithEvents BtnOpcion4 As CapaRecursos.BotonGris
    Friend WithEvents BtnOpcion5 As CapaRecursos.BotonGris
    Friend WithEvents BtnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents LabelExplicacion As Label
End Class
