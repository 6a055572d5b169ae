<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormParametrosAutomaticos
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Funcion2 = New CapaRecursos.BotonNaranja()
        Me.Funcion1 = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Funcion1)
        Me.PanelPie.Controls.Add(Me.Funcion2)
        Me.PanelPie.Location = New System.Drawing.Point(0, 140)
        Me.PanelPie.Size = New System.Drawing.Size(500, 60)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(500, 200)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 18)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Lista de Parámetros"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Combo1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(494, 111)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'Combo1
        '
        Me.Combo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(165, 43)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(296, 23)
        Me.Combo1.TabIndex = 35
        '
        'Funcion2
        '
        Me.Funcion2.BackColor = System.Drawing.Color.Transparent
        Me.Funcion2.ConHover = True
        Me.Funcion2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Funcion2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funcion2.Icono = CapaRecursos.BotonNaranja.IconoBoton.SINICONO
        Me.Funcion2.Image = Nothing
        Me.Funcion2.Location = New System.Drawing.Point(71, 12)
        Me.Funcion2.Name = "Funcion2"
        Me.Funcion2.Size = New System.Drawing.Size(108, 38)
        Me.Funcion2.TabIndex = 100
        Me.Funcion2.Text = "Aceptar"
        Me.Funcion2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Funcion1
        '
        Me.Funcion1.BackColor = System.Drawing.Color.Transparent
        Me.Funcion1.ConHover = True
        Me.Funcion1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Funcion1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funcion1.Icono = CapaRecursos.BotonNaranja.IconoBoton.SINICONO
        Me.Funcion1.Image = Nothing
        Me.Funcion1.Location = New System.Drawing.Point(320, 12)
        Me.Funcion1.Name = "Funcion1"
        Me.Funcion1.Size = New System.Drawing.Size(108, 38)
        Me.Funcion1.TabIndex = 101
        Me.Funcion1.Text = "Cancelar"
        Me.Funcion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormParametrosAutomaticos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(500, 200)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormParametrosAutomaticos"
        Me.ShowInTaskbar = False
        Me.Text = "PARÁMETROS AUTOMÁTICOS IMPRESORAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Combo1 As ComboBox
    Friend WithEvents Funcion1 As CapaRecursos.BotonNaranja
    Friend WithEvents Funcion2 As CapaRecursos.BotonNaranja
End Class
