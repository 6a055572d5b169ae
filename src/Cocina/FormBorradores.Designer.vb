<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormBorradores
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Continuar1 = New CapaRecursos.BotonGris()
        Me.Salir1 = New CapaRecursos.BotonGris()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSalir = New CapaRecursos.BotonGris()
        Me.btnContinuar = New CapaRecursos.BotonGris()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckTablas = New System.Windows.Forms.CheckedListBox()
        Me.SeleccionarTodo = New CapaRecursos.BotonNaranja()
        Me.DeseleccionarTodo = New CapaRecursos.BotonNaranja()
        Me.Borrar = New CapaRecursos.BotonNaranja()
        Me.BotonCancelar = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonCancelar)
        Me.PanelPie.Controls.Add(Me.Borrar)
        Me.PanelPie.Controls.Add(Me.DeseleccionarTodo)
        Me.PanelPie.Controls.Add(Me.SeleccionarTodo)
        Me.PanelPie.Location = New System.Drawing.Point(0, 594)
        Me.PanelPie.Size = New System.Drawing.Size(703, 66)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(703, 660)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CheckTablas)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(703, 594)
        Me.Panel1.TabIndex = 445
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Continuar1)
        Me.Panel4.Controls.Add(Me.Salir1)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(701, 592)
        Me.Panel4.TabIndex = 446
        Me.Panel4.Visible = False
        '
        'Continuar1
        '
        Me.Continuar1.BackColor = System.Drawing.Color.Transparent
        Me.Continuar1.ConFoco = True
        Me.Continuar1.ConHover = True
        Me.Continuar1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Continuar1.Letra = ""
        Me.Continuar1.Location = New System.Drawing.Point(472, 500)
        Me.Continuar1.Margin = New System.Windows.Forms.Padding(4)
        Me.Continuar1.Name = "Continuar1"
        Me.Continuar1.Size = New System.Drawing.Size(151, 40)
        Me.Continuar1.TabIndex = 67
        Me.Continuar1.Text = "CONTINUAR"
        Me.Continuar1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Salir1
        '
        Me.Salir1.BackColor = System.Drawing.Color.Transparent
        Me.Salir1.ConFoco = True
        Me.Salir1.ConHover = True
        Me.Salir1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salir1.Letra = ""
        Me.Salir1.Location = New System.Drawing.Point(78, 500)
        Me.Salir1.Margin = New System.Windows.Forms.Padding(4)
        Me.Salir1.Name = "Salir1"
        Me.Salir1.Size = New System.Drawing.Size(151, 38)
        Me.Salir1.TabIndex = 66
        Me.Salir1.Text = "SALIR"
        Me.Salir1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Red
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(702, 104)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "¡¡¡ ATENCIÓN !!!"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(36, 330)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(628, 130)
        Me.Label11.TabIndex = 63
        Me.Label11.Text = "ESTE PROCESO BORRARÁ DATOS."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(37, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(627, 136)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "HA ENTRADO USTED EN BORRADORES."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.btnSalir)
        Me.Panel2.Controls.Add(Me.btnContinuar)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(701, 592)
        Me.Panel2.TabIndex = 447
        Me.Panel2.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(30, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(640, 413)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "HA ENTRADO USTED EN BORRADORES. ESTA OPCIÓN SIRVE PARA BORRAR DATOS DE MANERA PER" &
    "MANENTE, POR LO QUE SI NO ESTÁ SEGURO DE ELLO, SALGA DE AQUÍ."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.Transparent
        Me.btnSalir.ConFoco = True
        Me.btnSalir.ConHover = True
        Me.btnSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Letra = ""
        Me.btnSalir.Location = New System.Drawing.Point(78, 500)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(151, 38)
        Me.btnSalir.TabIndex = 65
        Me.btnSalir.Text = "SALIR"
        Me.btnSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnContinuar
        '
        Me.btnContinuar.BackColor = System.Drawing.Color.Transparent
        Me.btnContinuar.ConFoco = True
        Me.btnContinuar.ConHover = True
        Me.btnContinuar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinuar.Letra = ""
        Me.btnContinuar.Location = New System.Drawing.Point(472, 500)
        Me.btnContinuar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnContinuar.Name = "btnContinuar"
        Me.btnContinuar.Size = New System.Drawing.Size(151, 38)
        Me.btnContinuar.TabIndex = 66
        Me.btnContinuar.Text = "CONTINUAR"
        Me.btnContinuar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(702, 42)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "¡¡¡ ATENCIÓN !!!   ¡¡¡ ATENCIÓN !!!   ¡¡¡ ATENCIÓN !!!"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckTablas
        '
        Me.CheckTablas.BackColor = System.Drawing.Color.White
        Me.CheckTablas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckTablas.CheckOnClick = True
        Me.CheckTablas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckTablas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckTablas.FormattingEnabled = True
        Me.CheckTablas.HorizontalScrollbar = True
        Me.CheckTablas.Location = New System.Drawing.Point(0, 0)
        Me.CheckTablas.Name = "CheckTablas"
        Me.CheckTablas.Size = New System.Drawing.Size(701, 592)
        Me.CheckTablas.TabIndex = 464
        '
        'SeleccionarTodo
        '
        Me.SeleccionarTodo.BackColor = System.Drawing.Color.Transparent
        Me.SeleccionarTodo.ConFoco = True
        Me.SeleccionarTodo.ConHover = True
        Me.SeleccionarTodo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SeleccionarTodo.Enabled = False
        Me.SeleccionarTodo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeleccionarTodo.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.SeleccionarTodo.Image = Nothing
        Me.SeleccionarTodo.Location = New System.Drawing.Point(24, 18)
        Me.SeleccionarTodo.Name = "SeleccionarTodo"
        Me.SeleccionarTodo.Size = New System.Drawing.Size(131, 30)
        Me.SeleccionarTodo.TabIndex = 31
        Me.SeleccionarTodo.Text = "Seleccionar Todo"
        Me.SeleccionarTodo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeseleccionarTodo
        '
        Me.DeseleccionarTodo.BackColor = System.Drawing.Color.Transparent
        Me.DeseleccionarTodo.ConFoco = True
        Me.DeseleccionarTodo.ConHover = True
        Me.DeseleccionarTodo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeseleccionarTodo.Enabled = False
        Me.DeseleccionarTodo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeseleccionarTodo.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.DeseleccionarTodo.Image = Nothing
        Me.DeseleccionarTodo.Location = New System.Drawing.Point(189, 18)
        Me.DeseleccionarTodo.Name = "DeseleccionarTodo"
        Me.DeseleccionarTodo.Size = New System.Drawing.Size(131, 30)
        Me.DeseleccionarTodo.TabIndex = 32
        Me.DeseleccionarTodo.Text = "Deseleccionar Todo"
        Me.DeseleccionarTodo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Borrar
        '
        Me.Borrar.BackColor = System.Drawing.Color.Transparent
        Me.Borrar.ConFoco = True
        Me.Borrar.ConHover = True
        Me.Borrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Borrar.Enabled = False
        Me.Borrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Borrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.Borrar.Image = Nothing
        Me.Borrar.Location = New System.Drawing.Point(376, 18)
        Me.Borrar.Name = "Borrar"
        Me.Borrar.Size = New System.Drawing.Size(131, 30)
        Me.Borrar.TabIndex = 33
        Me.Borrar.Text = "Borrar"
        Me.Borrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonCancelar
        '
        Me.BotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BotonCancelar.ConFoco = True
        Me.BotonCancelar.ConHover = True
        Me.BotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonCancelar.Enabled = False
        Me.BotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.BotonCancelar.Image = Nothing
        Me.BotonCancelar.Location = New System.Drawing.Point(541, 18)
        Me.BotonCancelar.Name = "BotonCancelar"
        Me.BotonCancelar.Size = New System.Drawing.Size(131, 30)
        Me.BotonCancelar.TabIndex = 34
        Me.BotonCancelar.Text = "Salir"
        Me.BotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormBorradores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(703, 660)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KeyPreview = True
        Me.Name = "FormBorradores"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents CheckTablas As CheckedListBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents BotonCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents Borrar As CapaRecursos.BotonNaranja
    Friend WithEvents DeseleccionarTodo As CapaRecursos.BotonNaranja
    Friend WithEvents SeleccionarTodo As CapaRecursos.BotonNaranja
    Friend WithEvents btnContinuar As CapaRecursos.BotonGris
    Friend WithEvents Continuar1 As CapaRecursos.BotonGris
    Friend WithEvents Salir1 As CapaRecursos.BotonGris
    Friend WithEvents btnSalir As CapaRecursos.BotonGris
End Class
