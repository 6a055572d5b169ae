<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfiguracionServidor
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_puerto = New System.Windows.Forms.TextBox()
        Me.txt_ip = New System.Windows.Forms.TextBox()
        Me.CheckBoxEjecutarAlInicio = New System.Windows.Forms.CheckBox()
        Me.ButtonSalir = New CapaRecursos.BotonNaranja()
        Me.btn_grabar = New CapaRecursos.BotonNaranja()
        Me.ButtonBorrar = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.gp_conex.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btn_grabar)
        Me.PanelPie.Controls.Add(Me.ButtonBorrar)
        Me.PanelPie.Controls.Add(Me.ButtonSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 483)
        Me.PanelPie.Size = New System.Drawing.Size(792, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CheckBoxEjecutarAlInicio)
        Me.PanelPpal.Controls.Add(Me.ZTecladoTactil1)
        Me.PanelPpal.Controls.Add(Me.gp_conex)
        Me.PanelPpal.Size = New System.Drawing.Size(792, 552)
        Me.PanelPpal.Controls.SetChildIndex(Me.gp_conex, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ZTecladoTactil1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CheckBoxEjecutarAlInicio, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ZTecladoTactil1
        '
        Me.ZTecladoTactil1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZTecladoTactil1.BackColor = System.Drawing.SystemColors.Control
        Me.ZTecladoTactil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZTecladoTactil1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTecladoTactil1.Location = New System.Drawing.Point(14, 142)
        Me.ZTecladoTactil1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ZTecladoTactil1.Name = "ZTecladoTactil1"
        Me.ZTecladoTactil1.Size = New System.Drawing.Size(764, 329)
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
        Me.gp_conex.Controls.Add(Me.Label4)
        Me.gp_conex.Controls.Add(Me.Label3)
        Me.gp_conex.Controls.Add(Me.txt_puerto)
        Me.gp_conex.Controls.Add(Me.txt_ip)
        Me.gp_conex.Location = New System.Drawing.Point(14, 41)
        Me.gp_conex.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gp_conex.Name = "gp_conex"
        Me.gp_conex.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gp_conex.Size = New System.Drawing.Size(764, 91)
        Me.gp_conex.TabIndex = 1
        Me.gp_conex.TabStop = False
        Me.gp_conex.Text = "Parámetros de conexión"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(95, 29)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Dirección IP del Servidor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(95, 60)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Puerto"
        '
        'txt_puerto
        '
        Me.txt_puerto.Location = New System.Drawing.Point(306, 57)
        Me.txt_puerto.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.txt_puerto.Name = "txt_puerto"
        Me.txt_puerto.Size = New System.Drawing.Size(92, 26)
        Me.txt_puerto.TabIndex = 2
        Me.txt_puerto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_ip
        '
        Me.txt_ip.Location = New System.Drawing.Point(306, 26)
        Me.txt_ip.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.txt_ip.Name = "txt_ip"
        Me.txt_ip.Size = New System.Drawing.Size(354, 26)
        Me.txt_ip.TabIndex = 1
        Me.txt_ip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBoxEjecutarAlInicio
        '
        Me.CheckBoxEjecutarAlInicio.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxEjecutarAlInicio.Location = New System.Drawing.Point(301, 9)
        Me.CheckBoxEjecutarAlInicio.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CheckBoxEjecutarAlInicio.Name = "CheckBoxEjecutarAlInicio"
        Me.CheckBoxEjecutarAlInicio.Size = New System.Drawing.Size(220, 26)
        Me.CheckBoxEjecutarAlInicio.TabIndex = 0
        Me.CheckBoxEjecutarAlInicio.Text = "Ejecutar al iniciar Windows"
        Me.CheckBoxEjecutarAlInicio.UseVisualStyleBackColor = True
        '
        'ButtonSalir
        '
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.ImgCancelar
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(316, 12)
        Me.ButtonSalir.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(147, 42)
        Me.ButtonSalir.TabIndex = 3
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
        Me.btn_grabar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ImgGuardar
        Me.btn_grabar.Image = Nothing
        Me.btn_grabar.Location = New System.Drawing.Point(527, 12)
        Me.btn_grabar.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.Size = New System.Drawing.Size(147, 42)
        Me.btn_grabar.TabIndex = 2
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
        Me.ButtonBorrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ImgDelete
        Me.ButtonBorrar.Image = Nothing
        Me.ButtonBorrar.Location = New System.Drawing.Point(117, 12)
        Me.ButtonBorrar.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ButtonBorrar.Name = "ButtonBorrar"
        Me.ButtonBorrar.Size = New System.Drawing.Size(147, 42)
        Me.ButtonBorrar.TabIndex = 23
        Me.ButtonBorrar.TabStop = False
        Me.ButtonBorrar.Text = "Borrar"
        Me.ButtonBorrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormConfiguracionServidor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(792, 552)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "FormConfiguracionServidor"
        Me.Text = "Servidor de Mensajes"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.gp_conex.ResumeLayout(False)
        Me.gp_conex.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ZTecladoTactil1 As CapaUtil.zTecladoTactil
    Friend WithEvents gp_conex As Windows.Forms.GroupBox
    Friend WithEvents btn_grabar As CapaRecursos.BotonNaranja
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents txt_puerto As Windows.Forms.TextBox
    Friend WithEvents txt_ip As Windows.Forms.TextBox
    Friend WithEvents ButtonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents CheckBoxEjecutarAlInicio As CheckBox
    Friend WithEvents ButtonBorrar As CapaRecursos.BotonNaranja
End Class
