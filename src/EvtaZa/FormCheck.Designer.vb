<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCheck
    Inherits System.Windows.Forms.Form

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
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.Texto0 = New System.Windows.Forms.Label()
        Me.Icono0 = New System.Windows.Forms.PictureBox()
        Me.Icono1 = New System.Windows.Forms.PictureBox()
        Me.Texto1 = New System.Windows.Forms.Label()
        Me.Icono2 = New System.Windows.Forms.PictureBox()
        Me.Texto2 = New System.Windows.Forms.Label()
        Me.Icono3 = New System.Windows.Forms.PictureBox()
        Me.Texto3 = New System.Windows.Forms.Label()
        Me.Icono4 = New System.Windows.Forms.PictureBox()
        Me.Texto4 = New System.Windows.Forms.Label()
        Me.Icono5 = New System.Windows.Forms.PictureBox()
        Me.Texto5 = New System.Windows.Forms.Label()
        Me.Icono6 = New System.Windows.Forms.PictureBox()
        Me.Texto6 = New System.Windows.Forms.Label()
        Me.Icono7 = New System.Windows.Forms.PictureBox()
        Me.Texto7 = New System.Windows.Forms.Label()
        Me.Icono8 = New System.Windows.Forms.PictureBox()
        Me.Texto8 = New System.Windows.Forms.Label()
        Me.Icono9 = New System.Windows.Forms.PictureBox()
        Me.Texto9 = New System.Windows.Forms.Label()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IcoRec9 = New System.Windows.Forms.PictureBox()
        Me.TextoRec9 = New System.Windows.Forms.Label()
        Me.IcoRec8 = New System.Windows.Forms.PictureBox()
        Me.TextoRec8 = New System.Windows.Forms.Label()
        Me.IcoRec7 = New System.Windows.Forms.PictureBox()
        Me.TextoRec7 = New System.Windows.Forms.Label()
        Me.IcoRec6 = New System.Windows.Forms.PictureBox()
        Me.TextoRec6 = New System.Windows.Forms.Label()
        Me.IcoRec5 = New System.Windows.Forms.PictureBox()
        Me.TextoRec5 = New System.Windows.Forms.Label()
        Me.IcoRec4 = New System.Windows.Forms.PictureBox()
        Me.TextoRec4 = New System.Windows.Forms.Label()
        Me.IcoRec3 = New System.Windows.Forms.PictureBox()
        Me.TextoRec3 = New System.Windows.Forms.Label()
        Me.IcoRec2 = New System.Windows.Forms.PictureBox()
        Me.TextoRec2 = New System.Windows.Forms.Label()
        Me.IcoRec1 = New System.Windows.Forms.PictureBox()
        Me.TextoRec1 = New System.Windows.Forms.Label()
        Me.IcoRec0 = New System.Windows.Forms.PictureBox()
        Me.TextoRec0 = New System.Windows.Forms.Label()
        Me.cmdSystemChecker = New System.Windows.Forms.Button()
        Me.cmdContinuarInstalacion = New System.Windows.Forms.Button()
        Me.cmdInstalarPrerrequisitos = New System.Windows.Forms.Button()
        Me.CarpetaPrerrequisitos = New System.Windows.Forms.Label()
        Me.IcoRec10 = New System.Windows.Forms.PictureBox()
        Me.TextoRec10 = New System.Windows.Forms.Label()
        Me.Icono10 = New System.Windows.Forms.PictureBox()
        Me.Texto10 = New System.Windows.Forms.Label()
        Me.IcoRec13 = New System.Windows.Forms.PictureBox()
        Me.TextoRec13 = New System.Windows.Forms.Label()
        Me.Icono13 = New System.Windows.Forms.PictureBox()
        Me.Texto13 = New System.Windows.Forms.Label()
        Me.IcoRec12 = New System.Windows.Forms.PictureBox()
        Me.TextoRec12 = New System.Windows.Forms.Label()
        Me.IcoRec11 = New System.Windows.Forms.PictureBox()
        Me.TextoRec11 = New System.Windows.Forms.Label()
        Me.Icono12 = New System.Windows.Forms.PictureBox()
        Me.Texto12 = New System.Windows.Forms.Label()
        Me.Icono11 = New System.Windows.Forms.PictureBox()
        Me.Texto11 = New System.Windows.Forms.Label()
        CType(Me.Icono0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoRec11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icono11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Location = New System.Drawing.Point(12, 446)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(170, 40)
        Me.cmdCancelar.TabIndex = 0
        Me.cmdCancelar.Text = "CANCELAR"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'Texto0
        '
        Me.Texto0.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto0.Location = New System.Drawing.Point(50, 42)
        Me.Texto0.Name = "Texto0"
        Me.Texto0.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto0.Size = New System.Drawing.Size(280, 18)
        Me.Texto0.TabIndex = 1
        Me.Texto0.Text = "xxx"
        Me.Texto0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto0.Visible = False
        '
        'Icono0
        '
        Me.Icono0.Location = New System.Drawing.Point(28, 42)
        Me.Icono0.Name = "Icono0"
        Me.Icono0.Size = New System.Drawing.Size(16, 16)
        Me.Icono0.TabIndex = 3
        Me.Icono0.TabStop = False
        Me.Icono0.Visible = False
        '
        'Icono1
        '
        Me.Icono1.Location = New System.Drawing.Point(28, 69)
        Me.Icono1.Name = "Icono1"
        Me.Icono1.Size = New System.Drawing.Size(16, 16)
        Me.Icono1.TabIndex = 5
        Me.Icono1.TabStop = False
        Me.Icono1.Visible = False
        '
        'Texto1
        '
        Me.Texto1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto1.Location = New System.Drawing.Point(50, 69)
        Me.Texto1.Name = "Texto1"
        Me.Texto1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto1.Size = New System.Drawing.Size(280, 18)
        Me.Texto1.TabIndex = 4
        Me.Texto1.Text = "xxx"
        Me.Texto1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto1.Visible = False
        '
        'Icono2
        '
        Me.Icono2.Location = New System.Drawing.Point(28, 96)
        Me.Icono2.Name = "Icono2"
        Me.Icono2.Size = New System.Drawing.Size(16, 16)
        Me.Icono2.TabIndex = 7
        Me.Icono2.TabStop = False
        Me.Icono2.Visible = False
        '
        'Texto2
        '
        Me.Texto2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto2.Location = New System.Drawing.Point(50, 96)
        Me.Texto2.Name = "Texto2"
        Me.Texto2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto2.Size = New System.Drawing.Size(280, 18)
        Me.Texto2.TabIndex = 6
        Me.Texto2.Text = "xxx"
        Me.Texto2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto2.Visible = False
        '
        'Icono3
        '
        Me.Icono3.Location = New System.Drawing.Point(28, 123)
        Me.Icono3.Name = "Icono3"
        Me.Icono3.Size = New System.Drawing.Size(16, 16)
        Me.Icono3.TabIndex = 9
        Me.Icono3.TabStop = False
        Me.Icono3.Visible = False
        '
        'Texto3
        '
        Me.Texto3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto3.Location = New System.Drawing.Point(50, 123)
        Me.Texto3.Name = "Texto3"
        Me.Texto3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto3.Size = New System.Drawing.Size(280, 18)
        Me.Texto3.TabIndex = 8
        Me.Texto3.Text = "xxx"
        Me.Texto3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto3.Visible = False
        '
        'Icono4
        '
        Me.Icono4.Location = New System.Drawing.Point(28, 150)
        Me.Icono4.Name = "Icono4"
        Me.Icono4.Size = New System.Drawing.Size(16, 16)
        Me.Icono4.TabIndex = 11
        Me.Icono4.TabStop = False
        Me.Icono4.Visible = False
        '
        'Texto4
        '
        Me.Texto4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto4.Location = New System.Drawing.Point(50, 150)
        Me.Texto4.Name = "Texto4"
        Me.Texto4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto4.Size = New System.Drawing.Size(280, 18)
        Me.Texto4.TabIndex = 10
        Me.Texto4.Text = "xxx"
        Me.Texto4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto4.Visible = False
        '
        'Icono5
        '
        Me.Icono5.Location = New System.Drawing.Point(28, 177)
        Me.Icono5.Name = "Icono5"
        Me.Icono5.Size = New System.Drawing.Size(16, 16)
        Me.Icono5.TabIndex = 13
        Me.Icono5.TabStop = False
        Me.Icono5.Visible = False
        '
        'Texto5
        '
        Me.Texto5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto5.Location = New System.Drawing.Point(50, 177)
        Me.Texto5.Name = "Texto5"
        Me.Texto5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto5.Size = New System.Drawing.Size(280, 18)
        Me.Texto5.TabIndex = 12
        Me.Texto5.Text = "xxx"
        Me.Texto5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto5.Visible = False
        '
        'Icono6
        '
        Me.Icono6.Location = New System.Drawing.Point(28, 204)
        Me.Icono6.Name = "Icono6"
        Me.Icono6.Size = New System.Drawing.Size(16, 16)
        Me.Icono6.TabIndex = 15
        Me.Icono6.TabStop = False
        Me.Icono6.Visible = False
        '
        'Texto6
        '
        Me.Texto6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto6.Location = New System.Drawing.Point(50, 204)
        Me.Texto6.Name = "Texto6"
        Me.Texto6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto6.Size = New System.Drawing.Size(280, 18)
        Me.Texto6.TabIndex = 14
        Me.Texto6.Text = "xxx"
        Me.Texto6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto6.Visible = False
        '
        'Icono7
        '
        Me.Icono7.Location = New System.Drawing.Point(28, 231)
        Me.Icono7.Name = "Icono7"
        Me.Icono7.Size = New System.Drawing.Size(16, 16)
        Me.Icono7.TabIndex = 17
        Me.Icono7.TabStop = False
        Me.Icono7.Visible = False
        '
        'Texto7
        '
        Me.Texto7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto7.Location = New System.Drawing.Point(50, 231)
        Me.Texto7.Name = "Texto7"
        Me.Texto7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto7.Size = New System.Drawing.Size(280, 18)
        Me.Texto7.TabIndex = 16
        Me.Texto7.Text = "xxx"
        Me.Texto7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto7.Visible = False
        '
        'Icono8
        '
        Me.Icono8.Location = New System.Drawing.Point(28, 258)
        Me.Icono8.Name = "Icono8"
        Me.Icono8.Size = New System.Drawing.Size(16, 16)
        Me.Icono8.TabIndex = 19
        Me.Icono8.TabStop = False
        Me.Icono8.Visible = False
        '
        'Texto8
        '
        Me.Texto8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto8.Location = New System.Drawing.Point(50, 258)
        Me.Texto8.Name = "Texto8"
        Me.Texto8.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto8.Size = New System.Drawing.Size(280, 18)
        Me.Texto8.TabIndex = 18
        Me.Texto8.Text = "xxx"
        Me.Texto8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto8.Visible = False
        '
        'Icono9
        '
        Me.Icono9.Location = New System.Drawing.Point(28, 285)
        Me.Icono9.Name = "Icono9"
        Me.Icono9.Size = New System.Drawing.Size(16, 16)
        Me.Icono9.TabIndex = 21
        Me.Icono9.TabStop = False
        Me.Icono9.Visible = False
        '
        'Texto9
        '
        Me.Texto9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto9.Location = New System.Drawing.Point(50, 285)
        Me.Texto9.Name = "Texto9"
        Me.Texto9.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto9.Size = New System.Drawing.Size(280, 18)
        Me.Texto9.TabIndex = 20
        Me.Texto9.Text = "xxx"
        Me.Texto9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto9.Visible = False
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTitulo.Location = New System.Drawing.Point(27, 9)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.lblTitulo.Size = New System.Drawing.Size(304, 25)
        Me.lblTitulo.TabIndex = 22
        Me.lblTitulo.Text = "Comprobación"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(367, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(304, 25)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Recursos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IcoRec9
        '
        Me.IcoRec9.Location = New System.Drawing.Point(368, 285)
        Me.IcoRec9.Name = "IcoRec9"
        Me.IcoRec9.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec9.TabIndex = 42
        Me.IcoRec9.TabStop = False
        Me.IcoRec9.Visible = False
        '
        'TextoRec9
        '
        Me.TextoRec9.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec9.Location = New System.Drawing.Point(390, 285)
        Me.TextoRec9.Name = "TextoRec9"
        Me.TextoRec9.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec9.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec9.TabIndex = 41
        Me.TextoRec9.Text = "xxx"
        Me.TextoRec9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec9.Visible = False
        '
        'IcoRec8
        '
        Me.IcoRec8.Location = New System.Drawing.Point(368, 258)
        Me.IcoRec8.Name = "IcoRec8"
        Me.IcoRec8.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec8.TabIndex = 40
        Me.IcoRec8.TabStop = False
        Me.IcoRec8.Visible = False
        '
        'TextoRec8
        '
        Me.TextoRec8.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec8.Location = New System.Drawing.Point(390, 258)
        Me.TextoRec8.Name = "TextoRec8"
        Me.TextoRec8.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec8.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec8.TabIndex = 39
        Me.TextoRec8.Text = "xxx"
        Me.TextoRec8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec8.Visible = False
        '
        'IcoRec7
        '
        Me.IcoRec7.Location = New System.Drawing.Point(368, 231)
        Me.IcoRec7.Name = "IcoRec7"
        Me.IcoRec7.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec7.TabIndex = 38
        Me.IcoRec7.TabStop = False
        Me.IcoRec7.Visible = False
        '
        'TextoRec7
        '
        Me.TextoRec7.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec7.Location = New System.Drawing.Point(390, 231)
        Me.TextoRec7.Name = "TextoRec7"
        Me.TextoRec7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec7.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec7.TabIndex = 37
        Me.TextoRec7.Text = "xxx"
        Me.TextoRec7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec7.Visible = False
        '
        'IcoRec6
        '
        Me.IcoRec6.Location = New System.Drawing.Point(368, 204)
        Me.IcoRec6.Name = "IcoRec6"
        Me.IcoRec6.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec6.TabIndex = 36
        Me.IcoRec6.TabStop = False
        Me.IcoRec6.Visible = False
        '
        'TextoRec6
        '
        Me.TextoRec6.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec6.Location = New System.Drawing.Point(390, 204)
        Me.TextoRec6.Name = "TextoRec6"
        Me.TextoRec6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec6.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec6.TabIndex = 35
        Me.TextoRec6.Text = "xxx"
        Me.TextoRec6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec6.Visible = False
        '
        'IcoRec5
        '
        Me.IcoRec5.Location = New System.Drawing.Point(368, 177)
        Me.IcoRec5.Name = "IcoRec5"
        Me.IcoRec5.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec5.TabIndex = 34
        Me.IcoRec5.TabStop = False
        Me.IcoRec5.Visible = False
        '
        'TextoRec5
        '
        Me.TextoRec5.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec5.Location = New System.Drawing.Point(390, 177)
        Me.TextoRec5.Name = "TextoRec5"
        Me.TextoRec5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec5.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec5.TabIndex = 33
        Me.TextoRec5.Text = "xxx"
        Me.TextoRec5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec5.Visible = False
        '
        'IcoRec4
        '
        Me.IcoRec4.Location = New System.Drawing.Point(368, 150)
        Me.IcoRec4.Name = "IcoRec4"
        Me.IcoRec4.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec4.TabIndex = 32
        Me.IcoRec4.TabStop = False
        Me.IcoRec4.Visible = False
        '
        'TextoRec4
        '
        Me.TextoRec4.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec4.Location = New System.Drawing.Point(390, 150)
        Me.TextoRec4.Name = "TextoRec4"
        Me.TextoRec4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec4.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec4.TabIndex = 31
        Me.TextoRec4.Text = "xxx"
        Me.TextoRec4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec4.Visible = False
        '
        'IcoRec3
        '
        Me.IcoRec3.Location = New System.Drawing.Point(368, 123)
        Me.IcoRec3.Name = "IcoRec3"
        Me.IcoRec3.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec3.TabIndex = 30
        Me.IcoRec3.TabStop = False
        Me.IcoRec3.Visible = False
        '
        'TextoRec3
        '
        Me.TextoRec3.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec3.Location = New System.Drawing.Point(390, 123)
        Me.TextoRec3.Name = "TextoRec3"
        Me.TextoRec3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec3.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec3.TabIndex = 29
        Me.TextoRec3.Text = "xxx"
        Me.TextoRec3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec3.Visible = False
        '
        'IcoRec2
        '
        Me.IcoRec2.Location = New System.Drawing.Point(368, 96)
        Me.IcoRec2.Name = "IcoRec2"
        Me.IcoRec2.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec2.TabIndex = 28
        Me.IcoRec2.TabStop = False
        Me.IcoRec2.Visible = False
        '
        'TextoRec2
        '
        Me.TextoRec2.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec2.Location = New System.Drawing.Point(390, 96)
        Me.TextoRec2.Name = "TextoRec2"
        Me.TextoRec2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec2.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec2.TabIndex = 27
        Me.TextoRec2.Text = "xxx"
        Me.TextoRec2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec2.Visible = False
        '
        'IcoRec1
        '
        Me.IcoRec1.Location = New System.Drawing.Point(368, 69)
        Me.IcoRec1.Name = "IcoRec1"
        Me.IcoRec1.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec1.TabIndex = 26
        Me.IcoRec1.TabStop = False
        Me.IcoRec1.Visible = False
        '
        'TextoRec1
        '
        Me.TextoRec1.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec1.Location = New System.Drawing.Point(390, 69)
        Me.TextoRec1.Name = "TextoRec1"
        Me.TextoRec1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec1.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec1.TabIndex = 25
        Me.TextoRec1.Text = "xxx"
        Me.TextoRec1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec1.Visible = False
        '
        'IcoRec0
        '
        Me.IcoRec0.Location = New System.Drawing.Point(368, 42)
        Me.IcoRec0.Name = "IcoRec0"
        Me.IcoRec0.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec0.TabIndex = 24
        Me.IcoRec0.TabStop = False
        Me.IcoRec0.Visible = False
        '
        'TextoRec0
        '
        Me.TextoRec0.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec0.Location = New System.Drawing.Point(390, 42)
        Me.TextoRec0.Name = "TextoRec0"
        Me.TextoRec0.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec0.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec0.TabIndex = 23
        Me.TextoRec0.Text = "xxx"
        Me.TextoRec0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec0.Visible = False
        '
        'cmdSystemChecker
        '
        Me.cmdSystemChecker.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSystemChecker.Location = New System.Drawing.Point(186, 446)
        Me.cmdSystemChecker.Name = "cmdSystemChecker"
        Me.cmdSystemChecker.Size = New System.Drawing.Size(170, 40)
        Me.cmdSystemChecker.TabIndex = 44
        Me.cmdSystemChecker.Text = "SYSTEM CHECK"
        Me.cmdSystemChecker.UseVisualStyleBackColor = True
        '
        'cmdContinuarInstalacion
        '
        Me.cmdContinuarInstalacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdContinuarInstalacion.Location = New System.Drawing.Point(534, 446)
        Me.cmdContinuarInstalacion.Name = "cmdContinuarInstalacion"
        Me.cmdContinuarInstalacion.Size = New System.Drawing.Size(170, 40)
        Me.cmdContinuarInstalacion.TabIndex = 45
        Me.cmdContinuarInstalacion.Text = "CONTINUAR INSTALACIÓN"
        Me.cmdContinuarInstalacion.UseVisualStyleBackColor = True
        '
        'cmdInstalarPrerrequisitos
        '
        Me.cmdInstalarPrerrequisitos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdInstalarPrerrequisitos.Location = New System.Drawing.Point(360, 446)
        Me.cmdInstalarPrerrequisitos.Name = "cmdInstalarPrerrequisitos"
        Me.cmdInstalarPrerrequisitos.Size = New System.Drawing.Size(170, 40)
        Me.cmdInstalarPrerrequisitos.TabIndex = 46
        Me.cmdInstalarPrerrequisitos.Text = "ACTIVAR PRERREQUISITOS"
        Me.cmdInstalarPrerrequisitos.UseVisualStyleBackColor = True
        '
        'CarpetaPrerrequisitos
        '
        Me.CarpetaPrerrequisitos.BackColor = System.Drawing.Color.LightSlateGray
        Me.CarpetaPrerrequisitos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarpetaPrerrequisitos.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CarpetaPrerrequisitos.Location = New System.Drawing.Point(7, 413)
        Me.CarpetaPrerrequisitos.Name = "CarpetaPrerrequisitos"
        Me.CarpetaPrerrequisitos.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CarpetaPrerrequisitos.Size = New System.Drawing.Size(702, 25)
        Me.CarpetaPrerrequisitos.TabIndex = 47
        Me.CarpetaPrerrequisitos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CarpetaPrerrequisitos.Visible = False
        '
        'IcoRec10
        '
        Me.IcoRec10.Location = New System.Drawing.Point(368, 311)
        Me.IcoRec10.Name = "IcoRec10"
        Me.IcoRec10.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec10.TabIndex = 51
        Me.IcoRec10.TabStop = False
        Me.IcoRec10.Visible = False
        '
        'TextoRec10
        '
        Me.TextoRec10.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec10.Location = New System.Drawing.Point(390, 311)
        Me.TextoRec10.Name = "TextoRec10"
        Me.TextoRec10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec10.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec10.TabIndex = 50
        Me.TextoRec10.Text = "xxx"
        Me.TextoRec10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec10.Visible = False
        '
        'Icono10
        '
        Me.Icono10.Location = New System.Drawing.Point(28, 311)
        Me.Icono10.Name = "Icono10"
        Me.Icono10.Size = New System.Drawing.Size(16, 16)
        Me.Icono10.TabIndex = 49
        Me.Icono10.TabStop = False
        Me.Icono10.Visible = False
        '
        'Texto10
        '
        Me.Texto10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto10.Location = New System.Drawing.Point(50, 311)
        Me.Texto10.Name = "Texto10"
        Me.Texto10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto10.Size = New System.Drawing.Size(280, 18)
        Me.Texto10.TabIndex = 48
        Me.Texto10.Text = "xxx"
        Me.Texto10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto10.Visible = False
        '
        'IcoRec13
        '
        Me.IcoRec13.Location = New System.Drawing.Point(368, 389)
        Me.IcoRec13.Name = "IcoRec13"
        Me.IcoRec13.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec13.TabIndex = 63
        Me.IcoRec13.TabStop = False
        Me.IcoRec13.Visible = False
        '
        'TextoRec13
        '
        Me.TextoRec13.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec13.Location = New System.Drawing.Point(390, 389)
        Me.TextoRec13.Name = "TextoRec13"
        Me.TextoRec13.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec13.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec13.TabIndex = 62
        Me.TextoRec13.Text = "xxx"
        Me.TextoRec13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec13.Visible = False
        '
        'Icono13
        '
        Me.Icono13.Location = New System.Drawing.Point(28, 389)
        Me.Icono13.Name = "Icono13"
        Me.Icono13.Size = New System.Drawing.Size(16, 16)
        Me.Icono13.TabIndex = 61
        Me.Icono13.TabStop = False
        Me.Icono13.Visible = False
        '
        'Texto13
        '
        Me.Texto13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto13.Location = New System.Drawing.Point(50, 389)
        Me.Texto13.Name = "Texto13"
        Me.Texto13.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto13.Size = New System.Drawing.Size(280, 18)
        Me.Texto13.TabIndex = 60
        Me.Texto13.Text = "xxx"
        Me.Texto13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto13.Visible = False
        '
        'IcoRec12
        '
        Me.IcoRec12.Location = New System.Drawing.Point(368, 363)
        Me.IcoRec12.Name = "IcoRec12"
        Me.IcoRec12.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec12.TabIndex = 59
        Me.IcoRec12.TabStop = False
        Me.IcoRec12.Visible = False
        '
        'TextoRec12
        '
        Me.TextoRec12.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec12.Location = New System.Drawing.Point(390, 363)
        Me.TextoRec12.Name = "TextoRec12"
        Me.TextoRec12.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec12.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec12.TabIndex = 58
        Me.TextoRec12.Text = "xxx"
        Me.TextoRec12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec12.Visible = False
        '
        'IcoRec11
        '
        Me.IcoRec11.Location = New System.Drawing.Point(368, 336)
        Me.IcoRec11.Name = "IcoRec11"
        Me.IcoRec11.Size = New System.Drawing.Size(16, 16)
        Me.IcoRec11.TabIndex = 57
        Me.IcoRec11.TabStop = False
        Me.IcoRec11.Visible = False
        '
        'TextoRec11
        '
        Me.TextoRec11.BackColor = System.Drawing.Color.Gainsboro
        Me.TextoRec11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoRec11.Location = New System.Drawing.Point(390, 336)
        Me.TextoRec11.Name = "TextoRec11"
        Me.TextoRec11.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TextoRec11.Size = New System.Drawing.Size(280, 18)
        Me.TextoRec11.TabIndex = 56
        Me.TextoRec11.Text = "xxx"
        Me.TextoRec11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextoRec11.Visible = False
        '
        'Icono12
        '
        Me.Icono12.Location = New System.Drawing.Point(28, 363)
        Me.Icono12.Name = "Icono12"
        Me.Icono12.Size = New System.Drawing.Size(16, 16)
        Me.Icono12.TabIndex = 55
        Me.Icono12.TabStop = False
        Me.Icono12.Visible = False
        '
        'Texto12
        '
        Me.Texto12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto12.Location = New System.Drawing.Point(50, 363)
        Me.Texto12.Name = "Texto12"
        Me.Texto12.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto12.Size = New System.Drawing.Size(280, 18)
        Me.Texto12.TabIndex = 54
        Me.Texto12.Text = "xxx"
        Me.Texto12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto12.Visible = False
        '
        'Icono11
        '
        Me.Icono11.Location = New System.Drawing.Point(28, 336)
        Me.Icono11.Name = "Icono11"
        Me.Icono11.Size = New System.Drawing.Size(16, 16)
        Me.Icono11.TabIndex = 53
        Me.Icono11.TabStop = False
        Me.Icono11.Visible = False
        '
        'Texto11
        '
        Me.Texto11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Texto11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto11.Location = New System.Drawing.Point(50, 336)
        Me.Texto11.Name = "Texto11"
        Me.Texto11.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Texto11.Size = New System.Drawing.Size(280, 18)
        Me.Texto11.TabIndex = 52
        Me.Texto11.Text = "xxx"
        Me.Texto11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Texto11.Visible = False
        '
        'FormCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 490)
        Me.ControlBox = False
        Me.Controls.Add(Me.IcoRec13)
        Me.Controls.Add(Me.TextoRec13)
        Me.Controls.Add(Me.Icono13)
        Me.Controls.Add(Me.Texto13)
        Me.Controls.Add(Me.IcoRec12)
        Me.Controls.Add(Me.TextoRec12)
        Me.Controls.Add(Me.IcoRec11)
        Me.Controls.Add(Me.TextoRec11)
        Me.Controls.Add(Me.Icono12)
        Me.Controls.Add(Me.Texto12)
        Me.Controls.Add(Me.Icono11)
        Me.Controls.Add(Me.Texto11)
        Me.Controls.Add(Me.IcoRec10)
        Me.Controls.Add(Me.TextoRec10)
        Me.Controls.Add(Me.Icono10)
        Me.Controls.Add(Me.Texto10)
        Me.Controls.Add(Me.CarpetaPrerrequisitos)
        Me.Controls.Add(Me.cmdInstalarPrerrequisitos)
        Me.Controls.Add(Me.cmdContinuarInstalacion)
        Me.Controls.Add(Me.cmdSystemChecker)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.IcoRec9)
        Me.Controls.Add(Me.TextoRec9)
        Me.Controls.Add(Me.IcoRec8)
        Me.Controls.Add(Me.TextoRec8)
        Me.Controls.Add(Me.IcoRec7)
        Me.Controls.Add(Me.TextoRec7)
        Me.Controls.Add(Me.IcoRec6)
        Me.Controls.Add(Me.TextoRec6)
        Me.Controls.Add(Me.IcoRec5)
        Me.Controls.Add(Me.TextoRec5)
        Me.Controls.Add(Me.IcoRec4)
        Me.Controls.Add(Me.TextoRec4)
        Me.Controls.Add(Me.IcoRec3)
        Me.Controls.Add(Me.TextoRec3)
        Me.Controls.Add(Me.IcoRec2)
        Me.Controls.Add(Me.TextoRec2)
        Me.Controls.Add(Me.IcoRec1)
        Me.Controls.Add(Me.TextoRec1)
        Me.Controls.Add(Me.IcoRec0)
        Me.Controls.Add(Me.TextoRec0)
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.Icono9)
        Me.Controls.Add(Me.Texto9)
        Me.Controls.Add(Me.Icono8)
        Me.Controls.Add(Me.Texto8)
        Me.Controls.Add(Me.Icono7)
        Me.Controls.Add(Me.Texto7)
        Me.Controls.Add(Me.Icono6)
        Me.Controls.Add(Me.Texto6)
        Me.Controls.Add(Me.Icono5)
        Me.Controls.Add(Me.Texto5)
        Me.Controls.Add(Me.Icono4)
        Me.Controls.Add(Me.Texto4)
        Me.Controls.Add(Me.Icono3)
        Me.Controls.Add(Me.Texto3)
        Me.Controls.Add(Me.Icono2)
        Me.Controls.Add(Me.Texto2)
        Me.Controls.Add(Me.Icono1)
        Me.Controls.Add(Me.Texto1)
        Me.Controls.Add(Me.Icono0)
        Me.Controls.Add(Me.Texto0)
        Me.Controls.Add(Me.cmdCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COMPROBACIÓN PREVIA"
        CType(Me.Icono0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoRec11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icono11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents Texto0 As System.Windows.Forms.Label
    Friend WithEvents Icono0 As System.Windows.Forms.PictureBox
    Friend WithEvents Icono1 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto1 As System.Windows.Forms.Label
    Friend WithEvents Icono2 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto2 As System.Windows.Forms.Label
    Friend WithEvents Icono3 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto3 As System.Windows.Forms.Label
    Friend WithEvents Icono4 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto4 As System.Windows.Forms.Label
    Friend WithEvents Icono5 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto5 As System.Windows.Forms.Label
    Friend WithEvents Icono6 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto6 As System.Windows.Forms.Label
    Friend WithEvents Icono7 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto7 As System.Windows.Forms.Label
    Friend WithEvents Icono8 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto8 As System.Windows.Forms.Label
    Friend WithEvents Icono9 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto9 As System.Windows.Forms.Label
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IcoRec9 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec9 As System.Windows.Forms.Label
    Friend WithEvents IcoRec8 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec8 As System.Windows.Forms.Label
    Friend WithEvents IcoRec7 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec7 As System.Windows.Forms.Label
    Friend WithEvents IcoRec6 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec6 As System.Windows.Forms.Label
    Friend WithEvents IcoRec5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec5 As System.Windows.Forms.Label
    Friend WithEvents IcoRec4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec4 As System.Windows.Forms.Label
    Friend WithEvents IcoRec3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec3 As System.Windows.Forms.Label
    Friend WithEvents IcoRec2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec2 As System.Windows.Forms.Label
    Friend WithEvents IcoRec1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec1 As System.Windows.Forms.Label
    Friend WithEvents IcoRec0 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec0 As System.Windows.Forms.Label
    Friend WithEvents cmdSystemChecker As System.Windows.Forms.Button
    Friend WithEvents cmdContinuarInstalacion As System.Windows.Forms.Button
    Friend WithEvents cmdInstalarPrerrequisitos As System.Windows.Forms.Button
    Friend WithEvents CarpetaPrerrequisitos As System.Windows.Forms.Label
    Friend WithEvents IcoRec10 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec10 As System.Windows.Forms.Label
    Friend WithEvents Icono10 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto10 As System.Windows.Forms.Label
    Friend WithEvents IcoRec13 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec13 As System.Windows.Forms.Label
    Friend WithEvents Icono13 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto13 As System.Windows.Forms.Label
    Friend WithEvents IcoRec12 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec12 As System.Windows.Forms.Label
    Friend WithEvents IcoRec11 As System.Windows.Forms.PictureBox
    Friend WithEvents TextoRec11 As System.Windows.Forms.Label
    Friend WithEvents Icono12 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto12 As System.Windows.Forms.Label
    Friend WithEvents Icono11 As System.Windows.Forms.PictureBox
    Friend WithEvents Texto11 As System.Windows.Forms.Label

End Class
