<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
 Partial Class FormProcesosInternosControl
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCancel = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.lblYes = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdNO = New System.Windows.Forms.Button()
        Me.cmdYes = New System.Windows.Forms.Button()
        Me.lblProcesos = New System.Windows.Forms.Label()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Beige
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblCancel)
        Me.Panel1.Controls.Add(Me.lblNo)
        Me.Panel1.Controls.Add(Me.lblYes)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmdCancel)
        Me.Panel1.Controls.Add(Me.cmdNO)
        Me.Panel1.Controls.Add(Me.cmdYes)
        Me.Panel1.Controls.Add(Me.lblProcesos)
        Me.Panel1.Controls.Add(Me.lblTitulo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(707, 391)
        Me.Panel1.TabIndex = 0
        '
        'lblCancel
        '
        Me.lblCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancel.ForeColor = System.Drawing.Color.Maroon
        Me.lblCancel.Location = New System.Drawing.Point(35, 331)
        Me.lblCancel.Name = "lblCancel"
        Me.lblCancel.Size = New System.Drawing.Size(586, 35)
        Me.lblCancel.TabIndex = 10
        Me.lblCancel.Text = "Cancelar la instalación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(permite cerrar los procesos manualmente)"
        Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNo
        '
        Me.lblNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo.ForeColor = System.Drawing.Color.Maroon
        Me.lblNo.Location = New System.Drawing.Point(35, 291)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(589, 35)
        Me.lblNo.TabIndex = 9
        Me.lblNo.Text = "Continuar con la instalación sin cerrar estos procesos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pueden producirse problemas durante la in" & _
    "stalación)"
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYes
        '
        Me.lblYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYes.ForeColor = System.Drawing.Color.Maroon
        Me.lblYes.Location = New System.Drawing.Point(35, 250)
        Me.lblYes.Name = "lblYes"
        Me.lblYes.Size = New System.Drawing.Size(588, 35)
        Me.lblYes.TabIndex = 8
        Me.lblYes.Text = "Cerrar automáticamente estos procesos y continuar con la instalación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(según el proceso, pueden producirse pérdida" & _
    "s de datos)"
        Me.lblYes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(564, 21)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Elija una opción:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(659, 39)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Los siguientes procesos en ejecución pueden interferir con el proceso de instalaci" & _
    "ón:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(628, 331)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(50, 37)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = ">>>"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdNO
        '
        Me.cmdNO.Location = New System.Drawing.Point(628, 290)
        Me.cmdNO.Name = "cmdNO"
        Me.cmdNO.Size = New System.Drawing.Size(50, 37)
        Me.cmdNO.TabIndex = 4
        Me.cmdNO.Text = ">>>"
        Me.cmdNO.UseVisualStyleBackColor = True
        '
        'cmdYes
        '
        Me.cmdYes.Location = New System.Drawing.Point(628, 250)
        Me.cmdYes.Name = "cmdYes"
        Me.cmdYes.Size = New System.Drawing.Size(50, 37)
        Me.cmdYes.TabIndex = 3
        Me.cmdYes.Text = ">>>"
        Me.cmdYes.UseVisualStyleBackColor = True
        '
        'lblProcesos
        '
        Me.lblProcesos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProcesos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProcesos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcesos.Location = New System.Drawing.Point(20, 86)
        Me.lblProcesos.Name = "lblProcesos"
        Me.lblProcesos.Size = New System.Drawing.Size(658, 130)
        Me.lblProcesos.TabIndex = 2
        Me.lblProcesos.Text = "x"
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.MediumBlue
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(705, 34)
        Me.lblTitulo.TabIndex = 1
        Me.lblTitulo.Text = "PROCESOS INTERNOS"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormProcesosInternosControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 391)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormProcesosInternosControl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormProcesosInternosControl"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cmdCancel As Button
    Friend WithEvents cmdNO As Button
    Friend WithEvents cmdYes As Button
    Friend WithEvents lblProcesos As Label
    Friend WithEvents lblTitulo As Label
    Friend WithEvents lblCancel As Label
    Friend WithEvents lblNo As Label
    Friend WithEvents lblYes As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
End Class
