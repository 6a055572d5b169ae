<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PanelTexto
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Filas = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelSeccion = New System.Windows.Forms.Panel()
        Me.LabelNombreSeccion = New System.Windows.Forms.Label()
        Me.ButtonPropiedades = New System.Windows.Forms.Button()
        Me.PanelSeccion.SuspendLayout()
        Me.SuspendLayout()
        '
        'Filas
        '
        Me.Filas.ColumnCount = 1
        Me.Filas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.Filas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Filas.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filas.Location = New System.Drawing.Point(0, 0)
        Me.Filas.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Filas.Name = "Filas"
        Me.Filas.RowCount = 1
        Me.Filas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Filas.Size = New System.Drawing.Size(312, 134)
        Me.Filas.TabIndex = 0
        '
        'PanelSeccion
        '
        Me.PanelSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSeccion.Controls.Add(Me.Filas)
        Me.PanelSeccion.Location = New System.Drawing.Point(49, 33)
        Me.PanelSeccion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelSeccion.Name = "PanelSeccion"
        Me.PanelSeccion.Size = New System.Drawing.Size(314, 136)
        Me.PanelSeccion.TabIndex = 1
        '
        'LabelNombreSeccion
        '
        Me.LabelNombreSeccion.AutoSize = True
        Me.LabelNombreSeccion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNombreSeccion.Location = New System.Drawing.Point(10, 9)
        Me.LabelNombreSeccion.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.LabelNombreSeccion.Name = "LabelNombreSeccion"
        Me.LabelNombreSeccion.Size = New System.Drawing.Size(60, 19)
        Me.LabelNombreSeccion.TabIndex = 2
        Me.LabelNombreSeccion.Text = "Label1"
        '
        'ButtonPropiedades
        '
        Me.ButtonPropiedades.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPropiedades.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPropiedades.Location = New System.Drawing.Point(387, -1)
        Me.ButtonPropiedades.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonPropiedades.Name = "ButtonPropiedades"
        Me.ButtonPropiedades.Size = New System.Drawing.Size(48, 23)
        Me.ButtonPropiedades.TabIndex = 3
        Me.ButtonPropiedades.Text = "Prop."
        Me.ButtonPropiedades.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPropiedades.UseVisualStyleBackColor = True
        '
        'PanelTexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonPropiedades)
        Me.Controls.Add(Me.LabelNombreSeccion)
        Me.Controls.Add(Me.PanelSeccion)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "PanelTexto"
        Me.Size = New System.Drawing.Size(434, 185)
        Me.PanelSeccion.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelSeccion As System.Windows.Forms.Panel
    Private WithEvents Filas As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelNombreSeccion As System.Windows.Forms.Label
    Private WithEvents ButtonPropiedades As System.Windows.Forms.Button

End Class
