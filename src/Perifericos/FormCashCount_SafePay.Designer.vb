<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCashCount_SafePay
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
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.lbl50 = New System.Windows.Forms.Label()
        Me.lbl100 = New System.Windows.Forms.Label()
        Me.lbl200 = New System.Windows.Forms.Label()
        Me.lbl500 = New System.Windows.Forms.Label()
        Me.lbl1000 = New System.Windows.Forms.Label()
        Me.lbl2000 = New System.Windows.Forms.Label()
        Me.lbl5000 = New System.Windows.Forms.Label()
        Me.lbl10000 = New System.Windows.Forms.Label()
        Me.lbl20000 = New System.Windows.Forms.Label()
        Me.lbl50000 = New System.Windows.Forms.Label()
        Me.Uds50000 = New System.Windows.Forms.Label()
        Me.Uds20000 = New System.Windows.Forms.Label()
        Me.Uds10000 = New System.Windows.Forms.Label()
        Me.Uds5000 = New System.Windows.Forms.Label()
        Me.Uds2000 = New System.Windows.Forms.Label()
        Me.Uds1000 = New System.Windows.Forms.Label()
        Me.Uds500 = New System.Windows.Forms.Label()
        Me.Uds200 = New System.Windows.Forms.Label()
        Me.Uds100 = New System.Windows.Forms.Label()
        Me.Uds50 = New System.Windows.Forms.Label()
        Me.Uds20 = New System.Windows.Forms.Label()
        Me.Uds10 = New System.Windows.Forms.Label()
        Me.Uds5 = New System.Windows.Forms.Label()
        Me.Uds2 = New System.Windows.Forms.Label()
        Me.Uds1 = New System.Windows.Forms.Label()
        Me.val50000 = New System.Windows.Forms.Label()
        Me.val20000 = New System.Windows.Forms.Label()
        Me.val10000 = New System.Windows.Forms.Label()
        Me.val5000 = New System.Windows.Forms.Label()
        Me.val2000 = New System.Windows.Forms.Label()
        Me.val1000 = New System.Windows.Forms.Label()
        Me.val500 = New System.Windows.Forms.Label()
        Me.val200 = New System.Windows.Forms.Label()
        Me.val100 = New System.Windows.Forms.Label()
        Me.val50 = New System.Windows.Forms.Label()
        Me.val20 = New System.Windows.Forms.Label()
        Me.val10 = New System.Windows.Forms.Label()
        Me.val5 = New System.Windows.Forms.Label()
        Me.val2 = New System.Windows.Forms.Label()
        Me.val1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelTitulo = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.Silver
        Me.btnSalir.Location = New System.Drawing.Point(59, 417)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(200, 37)
        Me.btnSalir.TabIndex = 0
        Me.btnSalir.Text = "SALIR"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(36, 67)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(40, 18)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "1c"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(36, 88)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(40, 18)
        Me.lbl2.TabIndex = 2
        Me.lbl2.Text = "2c"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(36, 109)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(40, 18)
        Me.lbl5.TabIndex = 3
        Me.lbl5.Text = "5c"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl10
        '
        Me.lbl10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(36, 130)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(40, 18)
        Me.lbl10.TabIndex = 4
        Me.lbl10.Text = "10c"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl20
        '
        Me.lbl20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.Location = New System.Drawing.Point(36, 151)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(40, 18)
        Me.lbl20.TabIndex = 5
        Me.lbl20.Text = "20c"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl50
        '
        Me.lbl50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50.Location = New System.Drawing.Point(36, 172)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(40, 18)
        Me.lbl50.TabIndex = 6
        Me.lbl50.Text = "50c"
        Me.lbl50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl100
        '
        Me.lbl100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl100.Location = New System.Drawing.Point(36, 193)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(40, 18)
        Me.lbl100.TabIndex = 7
        Me.lbl100.Text = "1€"
        Me.lbl100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl200
        '
        Me.lbl200.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl200.Location = New System.Drawing.Point(36, 214)
        Me.lbl200.Name = "lbl200"
        Me.lbl200.Size = New System.Drawing.Size(40, 18)
        Me.lbl200.TabIndex = 8
        Me.lbl200.Text = "2€"
        Me.lbl200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl500
        '
        Me.lbl500.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl500.Location = New System.Drawing.Point(36, 235)
        Me.lbl500.Name = "lbl500"
        Me.lbl500.Size = New System.Drawing.Size(40, 18)
        Me.lbl500.TabIndex = 9
        Me.lbl500.Text = "5€"
        Me.lbl500.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1000
        '
        Me.lbl1000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1000.Location = New System.Drawing.Point(36, 256)
        Me.lbl1000.Name = "lbl1000"
        Me.lbl1000.Size = New System.Drawing.Size(40, 18)
        Me.lbl1000.TabIndex = 10
        Me.lbl1000.Text = "10€"
        Me.lbl1000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2000
        '
        Me.lbl2000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2000.Location = New System.Drawing.Point(36, 277)
        Me.lbl2000.Name = "lbl2000"
        Me.lbl2000.Size = New System.Drawing.Size(40, 18)
        Me.lbl2000.TabIndex = 11
        Me.lbl2000.Text = "20€"
        Me.lbl2000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5000
        '
        Me.lbl5000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5000.Location = New System.Drawing.Point(36, 298)
        Me.lbl5000.Name = "lbl5000"
        Me.lbl5000.Size = New System.Drawing.Size(40, 18)
        Me.lbl5000.TabIndex = 12
        Me.lbl5000.Text = "50€"
        Me.lbl5000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl10000
        '
        Me.lbl10000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10000.Location = New System.Drawing.Point(36, 319)
        Me.lbl10000.Name = "lbl10000"
        Me.lbl10000.Size = New System.Drawing.Size(40, 18)
        Me.lbl10000.TabIndex = 13
        Me.lbl10000.Text = "100€"
        Me.lbl10000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl20000
        '
        Me.lbl20000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20000.Location = New System.Drawing.Point(36, 340)
        Me.lbl20000.Name = "lbl20000"
        Me.lbl20000.Size = New System.Drawing.Size(40, 18)
        Me.lbl20000.TabIndex = 14
        Me.lbl20000.Text = "200€"
        Me.lbl20000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl50000
        '
        Me.lbl50000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50000.Location = New System.Drawing.Point(36, 361)
        Me.lbl50000.Name = "lbl50000"
        Me.lbl50000.Size = New System.Drawing.Size(40, 18)
        Me.lbl50000.TabIndex = 15
        Me.lbl50000.Text = "500€"
        Me.lbl50000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds50000
        '
        Me.Uds50000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds50000.ForeColor = System.Drawing.Color.Navy
        Me.Uds50000.Location = New System.Drawing.Point(120, 360)
        Me.Uds50000.Name = "Uds50000"
        Me.Uds50000.Size = New System.Drawing.Size(60, 18)
        Me.Uds50000.TabIndex = 30
        Me.Uds50000.Text = "500uds"
        Me.Uds50000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds20000
        '
        Me.Uds20000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds20000.ForeColor = System.Drawing.Color.Navy
        Me.Uds20000.Location = New System.Drawing.Point(120, 339)
        Me.Uds20000.Name = "Uds20000"
        Me.Uds20000.Size = New System.Drawing.Size(60, 18)
        Me.Uds20000.TabIndex = 29
        Me.Uds20000.Text = "200uds"
        Me.Uds20000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds10000
        '
        Me.Uds10000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds10000.ForeColor = System.Drawing.Color.Navy
        Me.Uds10000.Location = New System.Drawing.Point(120, 318)
        Me.Uds10000.Name = "Uds10000"
        Me.Uds10000.Size = New System.Drawing.Size(60, 18)
        Me.Uds10000.TabIndex = 28
        Me.Uds10000.Text = "100uds"
        Me.Uds10000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds5000
        '
        Me.Uds5000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds5000.ForeColor = System.Drawing.Color.Navy
        Me.Uds5000.Location = New System.Drawing.Point(120, 297)
        Me.Uds5000.Name = "Uds5000"
        Me.Uds5000.Size = New System.Drawing.Size(60, 18)
        Me.Uds5000.TabIndex = 27
        Me.Uds5000.Text = "50uds"
        Me.Uds5000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds2000
        '
        Me.Uds2000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds2000.ForeColor = System.Drawing.Color.Navy
        Me.Uds2000.Location = New System.Drawing.Point(120, 276)
        Me.Uds2000.Name = "Uds2000"
        Me.Uds2000.Size = New System.Drawing.Size(60, 18)
        Me.Uds2000.TabIndex = 26
        Me.Uds2000.Text = "20uds"
        Me.Uds2000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds1000
        '
        Me.Uds1000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds1000.ForeColor = System.Drawing.Color.Navy
        Me.Uds1000.Location = New System.Drawing.Point(120, 255)
        Me.Uds1000.Name = "Uds1000"
        Me.Uds1000.Size = New System.Drawing.Size(60, 18)
        Me.Uds1000.TabIndex = 25
        Me.Uds1000.Text = "10uds"
        Me.Uds1000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds500
        '
        Me.Uds500.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds500.ForeColor = System.Drawing.Color.Navy
        Me.Uds500.Location = New System.Drawing.Point(120, 234)
        Me.Uds500.Name = "Uds500"
        Me.Uds500.Size = New System.Drawing.Size(60, 18)
        Me.Uds500.TabIndex = 24
        Me.Uds500.Text = "5uds"
        Me.Uds500.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds200
        '
        Me.Uds200.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds200.ForeColor = System.Drawing.Color.Navy
        Me.Uds200.Location = New System.Drawing.Point(120, 213)
        Me.Uds200.Name = "Uds200"
        Me.Uds200.Size = New System.Drawing.Size(60, 18)
        Me.Uds200.TabIndex = 23
        Me.Uds200.Text = "uds"
        Me.Uds200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds100
        '
        Me.Uds100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds100.ForeColor = System.Drawing.Color.Navy
        Me.Uds100.Location = New System.Drawing.Point(120, 192)
        Me.Uds100.Name = "Uds100"
        Me.Uds100.Size = New System.Drawing.Size(60, 18)
        Me.Uds100.TabIndex = 22
        Me.Uds100.Text = "1uds"
        Me.Uds100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds50
        '
        Me.Uds50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds50.ForeColor = System.Drawing.Color.Navy
        Me.Uds50.Location = New System.Drawing.Point(120, 171)
        Me.Uds50.Name = "Uds50"
        Me.Uds50.Size = New System.Drawing.Size(60, 18)
        Me.Uds50.TabIndex = 21
        Me.Uds50.Text = "50uds"
        Me.Uds50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds20
        '
        Me.Uds20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds20.ForeColor = System.Drawing.Color.Navy
        Me.Uds20.Location = New System.Drawing.Point(120, 150)
        Me.Uds20.Name = "Uds20"
        Me.Uds20.Size = New System.Drawing.Size(60, 18)
        Me.Uds20.TabIndex = 20
        Me.Uds20.Text = "20uds"
        Me.Uds20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds10
        '
        Me.Uds10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds10.ForeColor = System.Drawing.Color.Navy
        Me.Uds10.Location = New System.Drawing.Point(120, 129)
        Me.Uds10.Name = "Uds10"
        Me.Uds10.Size = New System.Drawing.Size(60, 18)
        Me.Uds10.TabIndex = 19
        Me.Uds10.Text = "10uds"
        Me.Uds10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds5
        '
        Me.Uds5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds5.ForeColor = System.Drawing.Color.Navy
        Me.Uds5.Location = New System.Drawing.Point(120, 108)
        Me.Uds5.Name = "Uds5"
        Me.Uds5.Size = New System.Drawing.Size(60, 18)
        Me.Uds5.TabIndex = 18
        Me.Uds5.Text = "5uds"
        Me.Uds5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds2
        '
        Me.Uds2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds2.ForeColor = System.Drawing.Color.Navy
        Me.Uds2.Location = New System.Drawing.Point(120, 87)
        Me.Uds2.Name = "Uds2"
        Me.Uds2.Size = New System.Drawing.Size(60, 18)
        Me.Uds2.TabIndex = 17
        Me.Uds2.Text = "2uds"
        Me.Uds2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uds1
        '
        Me.Uds1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uds1.ForeColor = System.Drawing.Color.Navy
        Me.Uds1.Location = New System.Drawing.Point(120, 66)
        Me.Uds1.Name = "Uds1"
        Me.Uds1.Size = New System.Drawing.Size(60, 18)
        Me.Uds1.TabIndex = 16
        Me.Uds1.Text = "1uds"
        Me.Uds1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val50000
        '
        Me.val50000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val50000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val50000.Location = New System.Drawing.Point(210, 359)
        Me.val50000.Name = "val50000"
        Me.val50000.Size = New System.Drawing.Size(70, 18)
        Me.val50000.TabIndex = 45
        Me.val50000.Text = "500€"
        Me.val50000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val20000
        '
        Me.val20000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val20000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val20000.Location = New System.Drawing.Point(210, 338)
        Me.val20000.Name = "val20000"
        Me.val20000.Size = New System.Drawing.Size(70, 18)
        Me.val20000.TabIndex = 44
        Me.val20000.Text = "200€"
        Me.val20000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val10000
        '
        Me.val10000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val10000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val10000.Location = New System.Drawing.Point(210, 317)
        Me.val10000.Name = "val10000"
        Me.val10000.Size = New System.Drawing.Size(70, 18)
        Me.val10000.TabIndex = 43
        Me.val10000.Text = "100€"
        Me.val10000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val5000
        '
        Me.val5000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val5000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val5000.Location = New System.Drawing.Point(210, 296)
        Me.val5000.Name = "val5000"
        Me.val5000.Size = New System.Drawing.Size(70, 18)
        Me.val5000.TabIndex = 42
        Me.val5000.Text = "50€"
        Me.val5000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val2000
        '
        Me.val2000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val2000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val2000.Location = New System.Drawing.Point(210, 275)
        Me.val2000.Name = "val2000"
        Me.val2000.Size = New System.Drawing.Size(70, 18)
        Me.val2000.TabIndex = 41
        Me.val2000.Text = "20€"
        Me.val2000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val1000
        '
        Me.val1000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val1000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val1000.Location = New System.Drawing.Point(210, 254)
        Me.val1000.Name = "val1000"
        Me.val1000.Size = New System.Drawing.Size(70, 18)
        Me.val1000.TabIndex = 40
        Me.val1000.Text = "10€"
        Me.val1000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val500
        '
        Me.val500.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val500.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val500.Location = New System.Drawing.Point(210, 233)
        Me.val500.Name = "val500"
        Me.val500.Size = New System.Drawing.Size(70, 18)
        Me.val500.TabIndex = 39
        Me.val500.Text = "5€"
        Me.val500.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val200
        '
        Me.val200.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val200.Location = New System.Drawing.Point(210, 212)
        Me.val200.Name = "val200"
        Me.val200.Size = New System.Drawing.Size(70, 18)
        Me.val200.TabIndex = 38
        Me.val200.Text = "2€"
        Me.val200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val100
        '
        Me.val100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val100.Location = New System.Drawing.Point(210, 191)
        Me.val100.Name = "val100"
        Me.val100.Size = New System.Drawing.Size(70, 18)
        Me.val100.TabIndex = 37
        Me.val100.Text = "1€"
        Me.val100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val50
        '
        Me.val50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val50.Location = New System.Drawing.Point(210, 170)
        Me.val50.Name = "val50"
        Me.val50.Size = New System.Drawing.Size(70, 18)
        Me.val50.TabIndex = 36
        Me.val50.Text = "50c"
        Me.val50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val20
        '
        Me.val20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val20.Location = New System.Drawing.Point(210, 149)
        Me.val20.Name = "val20"
        Me.val20.Size = New System.Drawing.Size(70, 18)
        Me.val20.TabIndex = 35
        Me.val20.Text = "20c"
        Me.val20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val10
        '
        Me.val10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val10.Location = New System.Drawing.Point(210, 128)
        Me.val10.Name = "val10"
        Me.val10.Size = New System.Drawing.Size(70, 18)
        Me.val10.TabIndex = 34
        Me.val10.Text = "10c"
        Me.val10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val5
        '
        Me.val5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val5.Location = New System.Drawing.Point(210, 107)
        Me.val5.Name = "val5"
        Me.val5.Size = New System.Drawing.Size(70, 18)
        Me.val5.TabIndex = 33
        Me.val5.Text = "5c"
        Me.val5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val2
        '
        Me.val2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val2.Location = New System.Drawing.Point(210, 86)
        Me.val2.Name = "val2"
        Me.val2.Size = New System.Drawing.Size(70, 18)
        Me.val2.TabIndex = 32
        Me.val2.Text = "2c"
        Me.val2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'val1
        '
        Me.val1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.val1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.val1.Location = New System.Drawing.Point(210, 65)
        Me.val1.Name = "val1"
        Me.val1.Size = New System.Drawing.Size(70, 18)
        Me.val1.TabIndex = 31
        Me.val1.Text = "1€"
        Me.val1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 18)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Denom."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(112, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 18)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Units"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(214, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 18)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTotal.Location = New System.Drawing.Point(176, 387)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(104, 18)
        Me.lblTotal.TabIndex = 49
        Me.lblTotal.Text = "XXX€"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(297, 28)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "AVAILABLE CASH COUNT"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.btnSalir)
        Me.Panel1.Controls.Add(Me.lblTotal)
        Me.Panel1.Controls.Add(Me.lbl1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lbl2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lbl5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lbl10)
        Me.Panel1.Controls.Add(Me.val50000)
        Me.Panel1.Controls.Add(Me.lbl20)
        Me.Panel1.Controls.Add(Me.val20000)
        Me.Panel1.Controls.Add(Me.lbl50)
        Me.Panel1.Controls.Add(Me.val10000)
        Me.Panel1.Controls.Add(Me.lbl100)
        Me.Panel1.Controls.Add(Me.val5000)
        Me.Panel1.Controls.Add(Me.lbl200)
        Me.Panel1.Controls.Add(Me.val2000)
        Me.Panel1.Controls.Add(Me.lbl500)
        Me.Panel1.Controls.Add(Me.val1000)
        Me.Panel1.Controls.Add(Me.lbl1000)
        Me.Panel1.Controls.Add(Me.val500)
        Me.Panel1.Controls.Add(Me.lbl2000)
        Me.Panel1.Controls.Add(Me.val200)
        Me.Panel1.Controls.Add(Me.lbl5000)
        Me.Panel1.Controls.Add(Me.val100)
        Me.Panel1.Controls.Add(Me.lbl10000)
        Me.Panel1.Controls.Add(Me.val50)
        Me.Panel1.Controls.Add(Me.lbl20000)
        Me.Panel1.Controls.Add(Me.val20)
        Me.Panel1.Controls.Add(Me.lbl50000)
        Me.Panel1.Controls.Add(Me.val10)
        Me.Panel1.Controls.Add(Me.Uds1)
        Me.Panel1.Controls.Add(Me.val5)
        Me.Panel1.Controls.Add(Me.Uds2)
        Me.Panel1.Controls.Add(Me.val2)
        Me.Panel1.Controls.Add(Me.Uds5)
        Me.Panel1.Controls.Add(Me.val1)
        Me.Panel1.Controls.Add(Me.Uds10)
        Me.Panel1.Controls.Add(Me.Uds50000)
        Me.Panel1.Controls.Add(Me.Uds20)
        Me.Panel1.Controls.Add(Me.Uds20000)
        Me.Panel1.Controls.Add(Me.Uds50)
        Me.Panel1.Controls.Add(Me.Uds10000)
        Me.Panel1.Controls.Add(Me.Uds100)
        Me.Panel1.Controls.Add(Me.Uds5000)
        Me.Panel1.Controls.Add(Me.Uds200)
        Me.Panel1.Controls.Add(Me.Uds2000)
        Me.Panel1.Controls.Add(Me.Uds500)
        Me.Panel1.Controls.Add(Me.Uds1000)
        Me.Panel1.Location = New System.Drawing.Point(6, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(313, 462)
        Me.Panel1.TabIndex = 51
        '
        'LabelTitulo
        '
        Me.LabelTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelTitulo.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.LabelTitulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTitulo.Location = New System.Drawing.Point(0, 0)
        Me.LabelTitulo.Name = "LabelTitulo"
        Me.LabelTitulo.Size = New System.Drawing.Size(327, 40)
        Me.LabelTitulo.TabIndex = 52
        Me.LabelTitulo.Text = "CASH COUNT"
        Me.LabelTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormCashCount_SafePay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(325, 516)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelTitulo)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCashCount_SafePay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CASH COUNT"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl50 As System.Windows.Forms.Label
    Friend WithEvents lbl100 As System.Windows.Forms.Label
    Friend WithEvents lbl200 As System.Windows.Forms.Label
    Friend WithEvents lbl500 As System.Windows.Forms.Label
    Friend WithEvents lbl1000 As System.Windows.Forms.Label
    Friend WithEvents lbl2000 As System.Windows.Forms.Label
    Friend WithEvents lbl5000 As System.Windows.Forms.Label
    Friend WithEvents lbl10000 As System.Windows.Forms.Label
    Friend WithEvents lbl20000 As System.Windows.Forms.Label
    Friend WithEvents lbl50000 As System.Windows.Forms.Label
    Friend WithEvents Uds50000 As System.Windows.Forms.Label
    Friend WithEvents Uds20000 As System.Windows.Forms.Label
    Friend WithEvents Uds10000 As System.Windows.Forms.Label
    Friend WithEvents Uds5000 As System.Windows.Forms.Label
    Friend WithEvents Uds2000 As System.Windows.Forms.Label
    Friend WithEvents Uds1000 As System.Windows.Forms.Label
    Friend WithEvents Uds500 As System.Windows.Forms.Label
    Friend WithEvents Uds200 As System.Windows.Forms.Label
    Friend WithEvents Uds100 As System.Windows.Forms.Label
    Friend WithEvents Uds50 As System.Windows.Forms.Label
    Friend WithEvents Uds20 As System.Windows.Forms.Label
    Friend WithEvents Uds10 As System.Windows.Forms.Label
    Friend WithEvents Uds5 As System.Windows.Forms.Label
    Friend WithEvents Uds2 As System.Windows.Forms.Label
    Friend WithEvents Uds1 As System.Windows.Forms.Label
    Friend WithEvents val50000 As System.Windows.Forms.Label
    Friend WithEvents val20000 As System.Windows.Forms.Label
    Friend WithEvents val10000 As System.Windows.Forms.Label
    Friend WithEvents val5000 As System.Windows.Forms.Label
    Friend WithEvents val2000 As System.Windows.Forms.Label
    Friend WithEvents val1000 As System.Windows.Forms.Label
    Friend WithEvents val500 As System.Windows.Forms.Label
    Friend WithEvents val200 As System.Windows.Forms.Label
    Friend WithEvents val100 As System.Windows.Forms.Label
    Friend WithEvents val50 As System.Windows.Forms.Label
    Friend WithEvents val20 As System.Windows.Forms.Label
    Friend WithEvents val10 As System.Windows.Forms.Label
    Friend WithEvents val5 As System.Windows.Forms.Label
    Friend WithEvents val2 As System.Windows.Forms.Label
    Friend WithEvents val1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelTitulo As System.Windows.Forms.Label
End Class
