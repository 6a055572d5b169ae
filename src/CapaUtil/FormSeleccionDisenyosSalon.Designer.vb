<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSeleccionDisenyosSalon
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lineal = New System.Windows.Forms.ListBox()
        Me.Funcion1 = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Funcion1)
        Me.PanelPie.Location = New System.Drawing.Point(0, 219)
        Me.PanelPie.Size = New System.Drawing.Size(221, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Lineal)
        Me.PanelPpal.Size = New System.Drawing.Size(221, 288)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lineal, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(215, 23)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Diseño de Salón"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lineal
        '
        Me.Lineal.BackColor = System.Drawing.Color.White
        Me.Lineal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lineal.FormattingEnabled = True
        Me.Lineal.ItemHeight = 15
        Me.Lineal.Location = New System.Drawing.Point(3, 31)
        Me.Lineal.Name = "Lineal"
        Me.Lineal.Size = New System.Drawing.Size(215, 184)
        Me.Lineal.TabIndex = 25
        '
        'Funcion1
        '
        Me.Funcion1.BackColor = System.Drawing.Color.Transparent
        Me.Funcion1.ConHover = True
        Me.Funcion1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Funcion1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funcion1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.Funcion1.Image = Nothing
        Me.Funcion1.Location = New System.Drawing.Point(45, 12)
        Me.Funcion1.Name = "Funcion1"
        Me.Funcion1.Size = New System.Drawing.Size(129, 42)
        Me.Funcion1.TabIndex = 28
        Me.Funcion1.Text = "Salir"
        Me.Funcion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormSeleccionDisenyosSalon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(221, 288)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormSeleccionDisenyosSalon"
        Me.Text = "DISEÑOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lineal As System.Windows.Forms.ListBox
    Friend WithEvents Funcion1 As CapaRecursos.BotonNaranja
End Class
