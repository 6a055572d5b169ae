<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormFotosEditar
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCancelar = New CapaRecursos.BotonNaranja()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnAceptar = New CapaRecursos.BotonNaranja()
        Me.txtComentario = New System.Windows.Forms.TextBox()
        Me.LabelFecha = New CapaUtil.TellaNoLabelFormat()
        Me.BuscarFecha = New CapaUtil.TellaNoBotonClick()
        Me.EditarTexto = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnAceptar)
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 684)
        Me.PanelPie.Size = New System.Drawing.Size(732, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(732, 753)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = True
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(20, 15)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(139, 37)
        Me.btnCancelar.TabIndex = 28
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(707, 551)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.ConHover = True
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.btnAceptar.Image = Nothing
        Me.btnAceptar.Location = New System.Drawing.Point(571, 15)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(139, 37)
        Me.btnAceptar.TabIndex = 30
        Me.btnAceptar.Text = "ACEPTAR"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtComentario
        '
        Me.txtComentario.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComentario.Location = New System.Drawing.Point(6, 592)
        Me.txtComentario.Multiline = True
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentario.Size = New System.Drawing.Size(600, 73)
        Me.txtComentario.TabIndex = 31
        '
        'LabelFecha
        '
        Me.LabelFecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFecha.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFecha.Location = New System.Drawing.Point(6, 561)
        Me.LabelFecha.Name = "LabelFecha"
        Me.LabelFecha.Size = New System.Drawing.Size(136, 25)
        Me.LabelFecha.TabIndex = 34
        Me.LabelFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFecha.Value = Nothing
        Me.LabelFecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarFecha
        '
        Me.BuscarFecha.BackColor = System.Drawing.Color.Transparent
        Me.BuscarFecha.CausesValidation = False
        Me.BuscarFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarFecha.Location = New System.Drawing.Point(144, 561)
        Me.BuscarFecha.Name = "BuscarFecha"
        Me.BuscarFecha.Size = New System.Drawing.Size(63, 25)
        Me.BuscarFecha.TabIndex = 37
        Me.BuscarFecha.TabStop = False
        Me.BuscarFecha.Text = "..."
        Me.BuscarFecha.UseVisualStyleBackColor = True
        '
        'EditarTexto
        '
        Me.EditarTexto.BackColor = System.Drawing.Color.Transparent
        Me.EditarTexto.CausesValidation = False
        Me.EditarTexto.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditarTexto.Location = New System.Drawing.Point(612, 592)
        Me.EditarTexto.Name = "EditarTexto"
        Me.EditarTexto.Size = New System.Drawing.Size(101, 73)
        Me.EditarTexto.TabIndex = 38
        Me.EditarTexto.TabStop = False
        Me.EditarTexto.Text = "Anotar"
        Me.EditarTexto.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.txtComentario)
        Me.Panel1.Controls.Add(Me.EditarTexto)
        Me.Panel1.Controls.Add(Me.LabelFecha)
        Me.Panel1.Controls.Add(Me.BuscarFecha)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(719, 672)
        Me.Panel1.TabIndex = 39
        '
        'zFormFotosEditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 753)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "zFormFotosEditar"
        Me.Text = "Editar Foto"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents txtComentario As TextBox
    Friend WithEvents LabelFecha As TellaNoLabelFormat
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BuscarFecha As TellaNoBotonClick
    Friend WithEvents EditarTexto As TellaNoBotonClick
End Class
