<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEspera
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pb13 = New System.Windows.Forms.PictureBox()
        Me.pb12 = New System.Windows.Forms.PictureBox()
        Me.pb11 = New System.Windows.Forms.PictureBox()
        Me.pb10 = New System.Windows.Forms.PictureBox()
        Me.pb9 = New System.Windows.Forms.PictureBox()
        Me.pb8 = New System.Windows.Forms.PictureBox()
        Me.pb7 = New System.Windows.Forms.PictureBox()
        Me.pb6 = New System.Windows.Forms.PictureBox()
        Me.pb5 = New System.Windows.Forms.PictureBox()
        Me.pb4 = New System.Windows.Forms.PictureBox()
        Me.pb3 = New System.Windows.Forms.PictureBox()
        Me.pb2 = New System.Windows.Forms.PictureBox()
        Me.pb1 = New System.Windows.Forms.PictureBox()
        Me.LabelEstado = New System.Windows.Forms.Label()
        Me.TmrEspera = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.pb13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pb13)
        Me.Panel1.Controls.Add(Me.pb12)
        Me.Panel1.Controls.Add(Me.pb11)
        Me.Panel1.Controls.Add(Me.pb10)
        Me.Panel1.Controls.Add(Me.pb9)
        Me.Panel1.Controls.Add(Me.pb8)
        Me.Panel1.Controls.Add(Me.pb7)
        Me.Panel1.Controls.Add(Me.pb6)
        Me.Panel1.Controls.Add(Me.pb5)
        Me.Panel1.Controls.Add(Me.pb4)
        Me.Panel1.Controls.Add(Me.pb3)
        Me.Panel1.Controls.Add(Me.pb2)
        Me.Panel1.Controls.Add(Me.pb1)
        Me.Panel1.Controls.Add(Me.LabelEstado)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 170)
        Me.Panel1.TabIndex = 6
        '
        'pb13
        '
        Me.pb13.BackColor = System.Drawing.Color.CadetBlue
        Me.pb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb13.Location = New System.Drawing.Point(349, 121)
        Me.pb13.Name = "pb13"
        Me.pb13.Size = New System.Drawing.Size(20, 20)
        Me.pb13.TabIndex = 19
        Me.pb13.TabStop = False
        '
        'pb12
        '
        Me.pb12.BackColor = System.Drawing.Color.CadetBlue
        Me.pb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb12.Location = New System.Drawing.Point(323, 121)
        Me.pb12.Name = "pb12"
        Me.pb12.Size = New System.Drawing.Size(20, 20)
        Me.pb12.TabIndex = 18
        Me.pb12.TabStop = False
        '
        'pb11
        '
        Me.pb11.BackColor = System.Drawing.Color.CadetBlue
        Me.pb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb11.Location = New System.Drawing.Point(297, 121)
        Me.pb11.Name = "pb11"
        Me.pb11.Size = New System.Drawing.Size(20, 20)
        Me.pb11.TabIndex = 17
        Me.pb11.TabStop = False
        '
        'pb10
        '
        Me.pb10.BackColor = System.Drawing.Color.CadetBlue
        Me.pb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb10.Location = New System.Drawing.Point(271, 121)
        Me.pb10.Name = "pb10"
        Me.pb10.Size = New System.Drawing.Size(20, 20)
        Me.pb10.TabIndex = 16
        Me.pb10.TabStop = False
        '
        'pb9
        '
        Me.pb9.BackColor = System.Drawing.Color.CadetBlue
        Me.pb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb9.Location = New System.Drawing.Point(245, 121)
        Me.pb9.Name = "pb9"
        Me.pb9.Size = New System.Drawing.Size(20, 20)
        Me.pb9.TabIndex = 15
        Me.pb9.TabStop = False
        '
        'pb8
        '
        Me.pb8.BackColor = System.Drawing.Color.CadetBlue
        Me.pb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb8.Location = New System.Drawing.Point(219, 121)
        Me.pb8.Name = "pb8"
        Me.pb8.Size = New System.Drawing.Size(20, 20)
        Me.pb8.TabIndex = 14
        Me.pb8.TabStop = False
        '
        'pb7
        '
        Me.pb7.BackColor = System.Drawing.Color.CadetBlue
        Me.pb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb7.Location = New System.Drawing.Point(193, 121)
        Me.pb7.Name = "pb7"
        Me.pb7.Size = New System.Drawing.Size(20, 20)
        Me.pb7.TabIndex = 13
        Me.pb7.TabStop = False
        '
        'pb6
        '
        Me.pb6.BackColor = System.Drawing.Color.CadetBlue
        Me.pb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb6.Location = New System.Drawing.Point(167, 121)
        Me.pb6.Name = "pb6"
        Me.pb6.Size = New System.Drawing.Size(20, 20)
        Me.pb6.TabIndex = 12
        Me.pb6.TabStop = False
        '
        'pb5
        '
        Me.pb5.BackColor = System.Drawing.Color.CadetBlue
        Me.pb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb5.Location = New System.Drawing.Point(141, 121)
        Me.pb5.Name = "pb5"
        Me.pb5.Size = New System.Drawing.Size(20, 20)
        Me.pb5.TabIndex = 11
        Me.pb5.TabStop = False
        '
        'pb4
        '
        Me.pb4.BackColor = System.Drawing.Color.CadetBlue
        Me.pb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb4.Location = New System.Drawing.Point(115, 121)
        Me.pb4.Name = "pb4"
        Me.pb4.Size = New System.Drawing.Size(20, 20)
        Me.pb4.TabIndex = 10
        Me.pb4.TabStop = False
        '
        'pb3
        '
        Me.pb3.BackColor = System.Drawing.Color.CadetBlue
        Me.pb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb3.Location = New System.Drawing.Point(89, 121)
        Me.pb3.Name = "pb3"
        Me.pb3.Size = New System.Drawing.Size(20, 20)
        Me.pb3.TabIndex = 9
        Me.pb3.TabStop = False
        '
        'pb2
        '
        Me.pb2.BackColor = System.Drawing.Color.CadetBlue
        Me.pb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb2.Location = New System.Drawing.Point(63, 121)
        Me.pb2.Name = "pb2"
        Me.pb2.Size = New System.Drawing.Size(20, 20)
        Me.pb2.TabIndex = 8
        Me.pb2.TabStop = False
        '
        'pb1
        '
        Me.pb1.BackColor = System.Drawing.Color.CadetBlue
        Me.pb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb1.Location = New System.Drawing.Point(37, 121)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(20, 20)
        Me.pb1.TabIndex = 7
        Me.pb1.TabStop = False
        '
        'LabelEstado
        '
        Me.LabelEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelEstado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEstado.Location = New System.Drawing.Point(9, 14)
        Me.LabelEstado.Name = "LabelEstado"
        Me.LabelEstado.Size = New System.Drawing.Size(398, 79)
        Me.LabelEstado.TabIndex = 6
        Me.LabelEstado.Text = "xxx"
        Me.LabelEstado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TmrEspera
        '
        '
        'FormEspera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.ClientSize = New System.Drawing.Size(420, 170)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormEspera"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WAIT"
        Me.Panel1.ResumeLayout(False)
        CType(Me.pb13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelEstado As System.Windows.Forms.Label
    Friend WithEvents pb12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrEspera As System.Windows.Forms.Timer
    Friend WithEvents pb13 As System.Windows.Forms.PictureBox
End Class
