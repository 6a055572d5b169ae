<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCheckListSeleccion
    Inherits CapaUtil.FormBaseVisualConPie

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
        Me.BotonCancelar = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BotonTodos = New CapaRecursos.BotonGris()
        Me.BotonNinguno = New CapaRecursos.BotonGris()
        Me.ListaCheck = New System.Windows.Forms.CheckedListBox()
        Me.BotonAceptar = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonCancelar)
        Me.PanelPie.Controls.Add(Me.BotonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 276)
        Me.PanelPie.Size = New System.Drawing.Size(466, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(466, 345)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'BotonCancelar
        '
        Me.BotonCancelar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BotonCancelar.ConHover = True
        Me.BotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BotonCancelar.Image = Nothing
        Me.BotonCancelar.Location = New System.Drawing.Point(27, 11)
        Me.BotonCancelar.Name = "BotonCancelar"
        Me.BotonCancelar.Size = New System.Drawing.Size(122, 45)
        Me.BotonCancelar.TabIndex = 24
        Me.BotonCancelar.Text = "Cancelar"
        Me.BotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BotonTodos)
        Me.Panel1.Controls.Add(Me.BotonNinguno)
        Me.Panel1.Controls.Add(Me.ListaCheck)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(455, 265)
        Me.Panel1.TabIndex = 53
        '
        'BotonTodos
        '
        Me.BotonTodos.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BotonTodos.BackColor = System.Drawing.Color.Transparent
        Me.BotonTodos.ConFoco = False
        Me.BotonTodos.ConHover = True
        Me.BotonTodos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTodos.Letra = ""
        Me.BotonTodos.Location = New System.Drawing.Point(22, 213)
        Me.BotonTodos.Name = "BotonTodos"
        Me.BotonTodos.Size = New System.Drawing.Size(171, 33)
        Me.BotonTodos.TabIndex = 27
        Me.BotonTodos.Text = "Marcar todos"
        Me.BotonTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonNinguno
        '
        Me.BotonNinguno.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BotonNinguno.BackColor = System.Drawing.Color.Transparent
        Me.BotonNinguno.ConFoco = False
        Me.BotonNinguno.ConHover = True
        Me.BotonNinguno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonNinguno.Letra = ""
        Me.BotonNinguno.Location = New System.Drawing.Point(252, 213)
        Me.BotonNinguno.Name = "BotonNinguno"
        Me.BotonNinguno.Size = New System.Drawing.Size(171, 33)
        Me.BotonNinguno.TabIndex = 28
        Me.BotonNinguno.Text = "Desmarcar todos"
        Me.BotonNinguno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListaCheck
        '
        Me.ListaCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ListaCheck.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaCheck.FormattingEnabled = True
        Me.ListaCheck.Location = New System.Drawing.Point(21, 11)
        Me.ListaCheck.Name = "ListaCheck"
        Me.ListaCheck.Size = New System.Drawing.Size(404, 130)
        Me.ListaCheck.TabIndex = 26
        '
        'BotonAceptar
        '
        Me.BotonAceptar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BotonAceptar.ConHover = True
        Me.BotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BotonAceptar.Image = Nothing
        Me.BotonAceptar.Location = New System.Drawing.Point(306, 11)
        Me.BotonAceptar.Name = "BotonAceptar"
        Me.BotonAceptar.Size = New System.Drawing.Size(122, 45)
        Me.BotonAceptar.TabIndex = 25
        Me.BotonAceptar.Text = "Aceptar"
        Me.BotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormCheckListSeleccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 345)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(600, 180)
        Me.Name = "FormCheckListSeleccion"
        Me.ShowInTaskbar = False
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BotonCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BotonAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents ListaCheck As System.Windows.Forms.CheckedListBox
    Friend WithEvents BotonTodos As CapaRecursos.BotonGris
    Friend WithEvents BotonNinguno As CapaRecursos.BotonGris
End Class
