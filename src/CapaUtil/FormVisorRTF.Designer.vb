<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVisorRTF
    Inherits FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnAceptar = New CapaRecursos.BotonNaranja()
        Me.btnRechazar = New CapaRecursos.BotonNaranja()
        Me.btnImprimir = New CapaRecursos.BotonNaranja()
        Me.btnSalir = New CapaRecursos.BotonNaranja()
        Me.RTF = New CapaUtil.TellaNoRTF_Imprimible()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnAceptar)
        Me.PanelPie.Controls.Add(Me.btnImprimir)
        Me.PanelPie.Controls.Add(Me.btnRechazar)
        Me.PanelPie.Controls.Add(Me.btnSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 565)
        Me.PanelPie.Size = New System.Drawing.Size(802, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.RTF)
        Me.PanelPpal.Size = New System.Drawing.Size(802, 634)
        Me.PanelPpal.Controls.SetChildIndex(Me.RTF, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.ConHover = True
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.OK
        Me.btnAceptar.Image = Nothing
        Me.btnAceptar.Location = New System.Drawing.Point(628, 9)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(141, 48)
        Me.btnAceptar.TabIndex = 9
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRechazar
        '
        Me.btnRechazar.BackColor = System.Drawing.Color.Transparent
        Me.btnRechazar.ConHover = True
        Me.btnRechazar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRechazar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRechazar.Icono = CapaRecursos.BotonNaranja.IconoBoton.No
        Me.btnRechazar.Image = Nothing
        Me.btnRechazar.Location = New System.Drawing.Point(468, 9)
        Me.btnRechazar.Name = "btnRechazar"
        Me.btnRechazar.Size = New System.Drawing.Size(141, 48)
        Me.btnRechazar.TabIndex = 8
        Me.btnRechazar.Text = "Rechazar"
        Me.btnRechazar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnImprimir
        '
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.ConHover = True
        Me.btnImprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnImprimir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.btnImprimir.Image = Nothing
        Me.btnImprimir.Location = New System.Drawing.Point(31, 9)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(141, 48)
        Me.btnImprimir.TabIndex = 7
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.Transparent
        Me.btnSalir.ConHover = True
        Me.btnSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.btnSalir.Image = Nothing
        Me.btnSalir.Location = New System.Drawing.Point(312, 9)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(141, 48)
        Me.btnSalir.TabIndex = 6
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RTF
        '
        Me.RTF.BackColor = System.Drawing.Color.White
        Me.RTF.Location = New System.Drawing.Point(32, 17)
        Me.RTF.Name = "RTF"
        Me.RTF.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTF.Size = New System.Drawing.Size(738, 524)
        Me.RTF.TabIndex = 70
        Me.RTF.Text = ""
        '
        'FormVisorRTF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 634)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormVisorRTF"
        Me.ShowInTaskbar = False
        Me.Text = "Visualizador de documentos"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSalir As CapaRecursos.BotonNaranja
    Friend WithEvents RTF As CapaUtil.TellaNoRTF_Imprimible
    Friend WithEvents btnImprimir As CapaRecursos.BotonNaranja
    Friend WithEvents btnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents btnRechazar As CapaRecursos.BotonNaranja
End Class
