<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGuardarCargarDisenyoImpresion
    Inherits FormBaseVisualConPie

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
        Me.GroupBoxSeleccionCargar = New System.Windows.Forms.GroupBox()
        Me.LabelSeleccion = New System.Windows.Forms.Label()
        Me.GroupBoxTextoGuardar = New System.Windows.Forms.GroupBox()
        Me.LabelMascara = New System.Windows.Forms.Label()
        Me.TellaNoEditorTextoSufijo = New CapaUtil.TellaNoEditorTexto()
        Me.ZBotonCancelar = New CapaRecursos.BotonNaranja()
        Me.ZBotonAceptar = New CapaRecursos.BotonNaranja()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DisenyosExistentes = New System.Windows.Forms.ListBox()
        Me.CumplimientoCFPictureBox = New System.Windows.Forms.PictureBox()
        Me.CumplimientoCFPanel = New System.Windows.Forms.Panel()
        Me.CumplimientoCFLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBoxSeleccionCargar.SuspendLayout()
        Me.GroupBoxTextoGuardar.SuspendLayout()
        CType(Me.TellaNoEditorTextoSufijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CumplimientoCFPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CumplimientoCFPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ZBotonCancelar)
        Me.PanelPie.Controls.Add(Me.ZBotonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 466)
        Me.PanelPie.Size = New System.Drawing.Size(350, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CumplimientoCFPanel)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.DisenyosExistentes)
        Me.PanelPpal.Controls.Add(Me.GroupBoxTextoGuardar)
        Me.PanelPpal.Controls.Add(Me.GroupBoxSeleccionCargar)
        Me.PanelPpal.Size = New System.Drawing.Size(350, 535)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBoxSeleccionCargar, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBoxTextoGuardar, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DisenyosExistentes, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CumplimientoCFPanel, 0)
        '
        'GroupBoxSeleccionCargar
        '
        Me.GroupBoxSeleccionCargar.Controls.Add(Me.LabelSeleccion)
        Me.GroupBoxSeleccionCargar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSeleccionCargar.Location = New System.Drawing.Point(12, 368)
        Me.GroupBoxSeleccionCargar.Name = "GroupBoxSeleccionCargar"
        Me.GroupBoxSeleccionCargar.Size = New System.Drawing.Size(324, 48)
        Me.GroupBoxSeleccionCargar.TabIndex = 40
        Me.GroupBoxSeleccionCargar.TabStop = False
        Me.GroupBoxSeleccionCargar.Text = "Selección"
        '
        'LabelSeleccion
        '
        Me.LabelSeleccion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelSeleccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSeleccion.Location = New System.Drawing.Point(12, 18)
        Me.LabelSeleccion.Name = "LabelSeleccion"
        Me.LabelSeleccion.Size = New System.Drawing.Size(301, 26)
        Me.LabelSeleccion.TabIndex = 5
        Me.LabelSeleccion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxTextoGuardar
        '
        Me.GroupBoxTextoGuardar.Controls.Add(Me.LabelMascara)
        Me.GroupBoxTextoGuardar.Controls.Add(Me.TellaNoEditorTextoSufijo)
        Me.GroupBoxTextoGuardar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTextoGuardar.Location = New System.Drawing.Point(12, 368)
        Me.GroupBoxTextoGuardar.Name = "GroupBoxTextoGuardar"
        Me.GroupBoxTextoGuardar.Size = New System.Drawing.Size(324, 48)
        Me.GroupBoxTextoGuardar.TabIndex = 39
        Me.GroupBoxTextoGuardar.TabStop = False
        Me.GroupBoxTextoGuardar.Text = "Nombre de diseño"
        '
        'LabelMascara
        '
        Me.LabelMascara.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMascara.Location = New System.Drawing.Point(9, 15)
        Me.LabelMascara.Name = "LabelMascara"
        Me.LabelMascara.Size = New System.Drawing.Size(165, 24)
        Me.LabelMascara.TabIndex = 42
        Me.LabelMascara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TellaNoEditorTextoSufijo
        '
        Me.TellaNoEditorTextoSufijo.Location = New System.Drawing.Point(180, 17)
        Me.TellaNoEditorTextoSufijo.MaxLength = 10
        Me.TellaNoEditorTextoSufijo.Name = "TellaNoEditorTextoSufijo"
        Me.TellaNoEditorTextoSufijo.Size = New System.Drawing.Size(133, 22)
        Me.TellaNoEditorTextoSufijo.TabIndex = 41
        '
        'ZBotonCancelar
        '
        Me.ZBotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCancelar.ConHover = True
        Me.ZBotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.menos
        Me.ZBotonCancelar.Image = Nothing
        Me.ZBotonCancelar.Location = New System.Drawing.Point(11, 15)
        Me.ZBotonCancelar.Name = "ZBotonCancelar"
        Me.ZBotonCancelar.Size = New System.Drawing.Size(133, 40)
        Me.ZBotonCancelar.TabIndex = 38
        Me.ZBotonCancelar.Text = "Cancelar"
        Me.ZBotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZBotonAceptar
        '
        Me.ZBotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonAceptar.ConHover = True
        Me.ZBotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.mas
        Me.ZBotonAceptar.Image = Nothing
        Me.ZBotonAceptar.Location = New System.Drawing.Point(191, 15)
        Me.ZBotonAceptar.Name = "ZBotonAceptar"
        Me.ZBotonAceptar.Size = New System.Drawing.Size(133, 40)
        Me.ZBotonAceptar.TabIndex = 37
        Me.ZBotonAceptar.Text = "Guardar"
        Me.ZBotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(324, 26)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Diseños Existentes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DisenyosExistentes
        '
        Me.DisenyosExistentes.BackColor = System.Drawing.Color.White
        Me.DisenyosExistentes.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisenyosExistentes.FormattingEnabled = True
        Me.DisenyosExistentes.HorizontalScrollbar = True
        Me.DisenyosExistentes.ItemHeight = 29
        Me.DisenyosExistentes.Location = New System.Drawing.Point(12, 40)
        Me.DisenyosExistentes.Name = "DisenyosExistentes"
        Me.DisenyosExistentes.Size = New System.Drawing.Size(324, 323)
        Me.DisenyosExistentes.Sorted = True
        Me.DisenyosExistentes.TabIndex = 34
        '
        'CumplimientoCFPictureBox
        '
        Me.CumplimientoCFPictureBox.BackColor = System.Drawing.Color.White
        Me.CumplimientoCFPictureBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.CumplimientoCFPictureBox.Image = My.Resources.Resources.ic_tick_on_verde
        Me.CumplimientoCFPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.CumplimientoCFPictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.CumplimientoCFPictureBox.Name = "CumplimientoCFPictureBox"
        Me.CumplimientoCFPictureBox.Size = New System.Drawing.Size(40, 40)
        Me.CumplimientoCFPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CumplimientoCFPictureBox.TabIndex = 0
        Me.CumplimientoCFPictureBox.TabStop = False
        '
        'CumplimientoCFPanel
        '
        Me.CumplimientoCFPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CumplimientoCFPanel.Controls.Add(Me.CumplimientoCFLabel)
        Me.CumplimientoCFPanel.Controls.Add(Me.CumplimientoCFPictureBox)
        Me.CumplimientoCFPanel.Location = New System.Drawing.Point(12, 420)
        Me.CumplimientoCFPanel.Name = "CumplimientoCFPanel"
        Me.CumplimientoCFPanel.Size = New System.Drawing.Size(324, 42)
        Me.CumplimientoCFPanel.TabIndex = 41
        Me.CumplimientoCFPanel.Visible = False
        '
        'CumplimientoCFLabel
        '
        Me.CumplimientoCFLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CumplimientoCFLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CumplimientoCFLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CumplimientoCFLabel.Location = New System.Drawing.Point(40, 0)
        Me.CumplimientoCFLabel.Name = "CumplimientoCFLabel"
        Me.CumplimientoCFLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CumplimientoCFLabel.Size = New System.Drawing.Size(282, 40)
        Me.CumplimientoCFLabel.TabIndex = 1
        Me.CumplimientoCFLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormGuardarCargarDisenyoImpresion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 535)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormGuardarCargarDisenyoImpresion"
        Me.ShowInTaskbar = False
        Me.Text = "GUARDAR DISEÑO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBoxSeleccionCargar.ResumeLayout(False)
        Me.GroupBoxTextoGuardar.ResumeLayout(False)
        Me.GroupBoxTextoGuardar.PerformLayout()
        CType(Me.TellaNoEditorTextoSufijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CumplimientoCFPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CumplimientoCFPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxSeleccionCargar As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSeleccion As System.Windows.Forms.Label
    Friend WithEvents GroupBoxTextoGuardar As System.Windows.Forms.GroupBox
    Friend WithEvents ZBotonCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents ZBotonAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents Label2 As Label
    Friend WithEvents DisenyosExistentes As ListBox
    Friend WithEvents TellaNoEditorTextoSufijo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelMascara As System.Windows.Forms.Label
    Friend WithEvents CumplimientoCFPictureBox As PictureBox
    Friend WithEvents CumplimientoCFPanel As Panel
    Friend WithEvents CumplimientoCFLabel As Label
End Class
