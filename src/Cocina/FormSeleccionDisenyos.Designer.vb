<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSeleccionDisenyos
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Titulo = New System.Windows.Forms.Label
        Me.LabelTituloDriver = New System.Windows.Forms.Label
        Me.LabelTituloMatricial = New System.Windows.Forms.Label
        Me.Lineal = New System.Windows.Forms.ListBox
        Me.Driver = New System.Windows.Forms.ListBox
        Me.Funcion1 = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Funcion1)
        Me.PanelPie.Location = New System.Drawing.Point(0, 383)
        Me.PanelPie.Size = New System.Drawing.Size(423, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(423, 452)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Panel1
        '
        Me.Panel1.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Titulo)
        Me.Panel1.Controls.Add(Me.LabelTituloDriver)
        Me.Panel1.Controls.Add(Me.LabelTituloMatricial)
        Me.Panel1.Controls.Add(Me.Lineal)
        Me.Panel1.Controls.Add(Me.Driver)
        Me.Panel1.Location = New System.Drawing.Point(4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 377)
        Me.Panel1.TabIndex = 22
        '
        'Titulo
        '
        Me.Titulo.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.Titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.Location = New System.Drawing.Point(7, 7)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(400, 23)
        Me.Titulo.TabIndex = 24
        Me.Titulo.Text = "DISEÑOS DE TICKETS"
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTituloDriver
        '
        Me.LabelTituloDriver.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTituloDriver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTituloDriver.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTituloDriver.ForeColor = System.Drawing.Color.White
        Me.LabelTituloDriver.Location = New System.Drawing.Point(210, 35)
        Me.LabelTituloDriver.Name = "LabelTituloDriver"
        Me.LabelTituloDriver.Size = New System.Drawing.Size(197, 23)
        Me.LabelTituloDriver.TabIndex = 3
        Me.LabelTituloDriver.Text = "Diseño Para Impresora Driver"
        Me.LabelTituloDriver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTituloMatricial
        '
        Me.LabelTituloMatricial.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTituloMatricial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTituloMatricial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTituloMatricial.ForeColor = System.Drawing.Color.White
        Me.LabelTituloMatricial.Location = New System.Drawing.Point(7, 35)
        Me.LabelTituloMatricial.Name = "LabelTituloMatricial"
        Me.LabelTituloMatricial.Size = New System.Drawing.Size(197, 23)
        Me.LabelTituloMatricial.TabIndex = 2
        Me.LabelTituloMatricial.Text = "Diseño Para Impresora Lineal"
        Me.LabelTituloMatricial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lineal
        '
        Me.Lineal.BackColor = System.Drawing.Color.White
        Me.Lineal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lineal.FormattingEnabled = True
        Me.Lineal.ItemHeight = 19
        Me.Lineal.Location = New System.Drawing.Point(7, 61)
        Me.Lineal.Name = "Lineal"
        Me.Lineal.Size = New System.Drawing.Size(197, 308)
        Me.Lineal.TabIndex = 1
        '
        'Driver
        '
        Me.Driver.BackColor = System.Drawing.Color.White
        Me.Driver.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Driver.FormattingEnabled = True
        Me.Driver.ItemHeight = 19
        Me.Driver.Location = New System.Drawing.Point(210, 61)
        Me.Driver.Name = "Driver"
        Me.Driver.Size = New System.Drawing.Size(197, 308)
        Me.Driver.TabIndex = 0
        '
        'Funcion1
        '
        Me.Funcion1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Funcion1.BackColor = System.Drawing.Color.Transparent
        Me.Funcion1.ConHover = True
        Me.Funcion1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Funcion1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funcion1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.Funcion1.Image = Nothing
        Me.Funcion1.Location = New System.Drawing.Point(149, 15)
        Me.Funcion1.Name = "Funcion1"
        Me.Funcion1.Size = New System.Drawing.Size(122, 37)
        Me.Funcion1.TabIndex = 23
        Me.Funcion1.Text = "Salir"
        Me.Funcion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormSeleccionDisenyos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 452)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormSeleccionDisenyos"
        Me.ShowInTaskbar = False
        Me.Text = "DISEÑOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelTituloMatricial As System.Windows.Forms.Label
    Friend WithEvents Lineal As System.Windows.Forms.ListBox
    Friend WithEvents Driver As System.Windows.Forms.ListBox
    Friend WithEvents LabelTituloDriver As System.Windows.Forms.Label
    Friend WithEvents Funcion1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Titulo As System.Windows.Forms.Label
End Class
