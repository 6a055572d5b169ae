<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfiguracionCliente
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
        Me.ZTecladoTactil1 = New CapaUtil.zTecladoTactil()
        Me.gp_conex = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_IdLocal = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_puerto = New System.Windows.Forms.TextBox()
        Me.txt_ip = New System.Windows.Forms.TextBox()
        Me.ButtonSalir = New CapaRecursos.BotonNaranja()
        Me.btn_grabar = New CapaRecursos.BotonNaranja()
        Me.ButtonBorrar = New CapaRecursos.BotonNaranja()
        Me.Ayuda = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.gp_conex.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btn_grabar)
        Me.PanelPie.Controls.Add(Me.Ayuda)
        Me.PanelPie.Controls.Add(Me.ButtonBorrar)
        Me.PanelPie.Controls.Add(Me.ButtonSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 441)
        Me.PanelPie.Size = New System.Drawing.Size(721, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ZTecladoTactil1)
        Me.PanelPpal.Controls.Add(Me.gp_conex)
        Me.PanelPpal.Size = New System.Drawing.Size(721, 510)
        Me.PanelPpal.Controls.SetChildIndex(Me.gp_conex, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ZTecladoTactil1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ZTecladoTactil1
        '
        Me.ZTecladoTactil1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZTecladoTactil1.BackColor = System.Drawing.SystemColors.Control
        Me.ZTecladoTactil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZTecladoTactil1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTecladoTactil1.Location = New System.Drawing.Point(10, 145)
        Me.ZTecladoTactil1.Name = "ZTecladoTactil1"
        Me.ZTecladoTactil1.Size = New System.Drawing.Size(704, 291)
        Me.ZTecladoTactil1.TabIndex = 22
        Me.ZTecladoTactil1.zColorFondoTitulo = System.Drawing.Color.White
        Me.ZTecladoTactil1.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.ZTecladoTactil1.zControlTexto = Nothing
        Me.ZTecladoTactil1.zCursores = False
        Me.ZTecladoTactil1.zEntradaTexto = False
        Me.ZTecladoTactil1.zEnviarPulsacionToParentOwner = False
        Me.ZTecladoTactil1.zPosicionFija = True
        Me.ZTecladoTactil1.zTitulo = ""
        Me.ZTecladoTactil1.zVisualizarTitulo = False
        '
        'gp_conex
        '
        Me.gp_conex.Controls.Add(Me.Label1)
        Me.gp_conex.Controls.Add(Me.Txt_IdLocal)
        Me.gp_conex.Controls.Add(Me.Label4)
        Me.gp_conex.Controls.Add(Me.Label3)
        Me.gp_conex.Controls.Add(Me.txt_puerto)
        Me.gp_conex.Controls.Add(Me.txt_ip)
        Me.gp_conex.Location = New System.Drawing.Point(10, 12)
        Me.gp_conex.Name = "gp_conex"
        Me.gp_conex.Size = New System.Drawing.Size(704, 127)
        Me.gp_conex.TabIndex = 0
        Me.gp_conex.TabStop = False
        Me.gp_conex.Text = "Parámetros de conexión"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 18)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Nombre en Conversación"
        '
        'Txt_IdLocal
        '
        Me.Txt_IdLocal.Location = New System.Drawing.Point(262, 25)
        Me.Txt_IdLocal.MaxLength = 40
        Me.Txt_IdLocal.Name = "Txt_IdLocal"
        Me.Txt_IdLocal.Size = New System.Drawing.Size(368, 26)
        Me.Txt_IdLocal.TabIndex = 0
        Me.Txt_IdLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Dirección IP del Servidor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(40, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Puerto"
        '
        'txt_puerto
        '
        Me.txt_puerto.Location = New System.Drawing.Point(262, 89)
        Me.txt_puerto.Name = "txt_puerto"
        Me.txt_puerto.Size = New System.Drawing.Size(75, 26)
        Me.txt_puerto.TabIndex = 2
        Me.txt_puerto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_ip
        '
        Me.txt_ip.Location = New System.Drawing.Point(262, 57)
        Me.txt_ip.MaxLength = 60
        Me.txt_ip.Name = "txt_ip"
        Me.txt_ip.Size = New System.Drawing.Size(368, 26)
        Me.txt_ip.TabIndex = 1
        Me.txt_ip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonSalir
        '
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(372, 16)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(141, 40)
        Me.ButtonSalir.TabIndex = 2
        Me.ButtonSalir.TabStop = False
        Me.ButtonSalir.Text = "Cancelar"
        Me.ButtonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_grabar
        '
        Me.btn_grabar.BackColor = System.Drawing.Color.Transparent
        Me.btn_grabar.ConHover = True
        Me.btn_grabar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_grabar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_grabar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.btn_grabar.Image = Nothing
        Me.btn_grabar.Location = New System.Drawing.Point(539, 16)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.Size = New System.Drawing.Size(141, 40)
        Me.btn_grabar.TabIndex = 1
        Me.btn_grabar.TabStop = False
        Me.btn_grabar.Text = "Aceptar"
        Me.btn_grabar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonBorrar
        '
        Me.ButtonBorrar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBorrar.ConHover = True
        Me.ButtonBorrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBorrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBorrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.ButtonBorrar.Image = Nothing
        Me.ButtonBorrar.Location = New System.Drawing.Point(205, 16)
        Me.ButtonBorrar.Name = "ButtonBorrar"
        Me.ButtonBorrar.Size = New System.Drawing.Size(141, 40)
        Me.ButtonBorrar.TabIndex = 23
        Me.ButtonBorrar.TabStop = False
        Me.ButtonBorrar.Text = "Borrar"
        Me.ButtonBorrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.ConHover = True
        Me.Ayuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.Ayuda.Image = Nothing
        Me.Ayuda.Location = New System.Drawing.Point(38, 16)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(141, 40)
        Me.Ayuda.TabIndex = 24
        Me.Ayuda.TabStop = False
        Me.Ayuda.Text = "Ayuda"
        Me.Ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormConfiguracionCliente
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CaptionFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(721, 510)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormConfiguracionCliente"
        Me.Text = "Configuración Cliente de Mensajería"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.gp_conex.ResumeLayout(False)
        Me.gp_conex.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ZTecladoTactil1 As CapaUtil.zTecladoTactil
    Friend WithEvents gp_conex As System.Windows.Forms.GroupBox
    Friend WithEvents btn_grabar As CapaRecursos.BotonNaranja
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_puerto As System.Windows.Forms.TextBox
    Friend WithEvents txt_ip As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_IdLocal As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBorrar As CapaRecursos.BotonNaranja
    Friend WithEvents Ayuda As CapaRecursos.BotonNaranja
End Class
