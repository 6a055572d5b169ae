<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormFotosCapturaWebcam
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
        Me.btnFoto = New CapaRecursos.BotonNaranja()
        Me.btnBuscarFichero = New CapaRecursos.BotonNaranja()
        Me.CtrlWebcam1 = New CapaUtil.HAL_Webcam()
        Me.btnCancelar = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CtrlWebcam1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Controls.Add(Me.btnFoto)
        Me.PanelPie.Controls.Add(Me.btnBuscarFichero)
        Me.PanelPie.Location = New System.Drawing.Point(0, 275)
        Me.PanelPie.Size = New System.Drawing.Size(358, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CtrlWebcam1)
        Me.PanelPpal.Size = New System.Drawing.Size(358, 344)
        Me.PanelPpal.Controls.SetChildIndex(Me.CtrlWebcam1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'btnFoto
        '
        Me.btnFoto.BackColor = System.Drawing.Color.Transparent
        Me.btnFoto.ConHover = True
        Me.btnFoto.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFoto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFoto.Icono = CType(0, CapaRecursos.BotonNaranja.IconoBoton)
        Me.btnFoto.Image = Nothing
        Me.btnFoto.Location = New System.Drawing.Point(240, 14)
        Me.btnFoto.Name = "btnFoto"
        Me.btnFoto.Size = New System.Drawing.Size(98, 39)
        Me.btnFoto.TabIndex = 26
        Me.btnFoto.Text = "CAPTURAR"
        Me.btnFoto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBuscarFichero
        '
        Me.btnBuscarFichero.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarFichero.ConHover = True
        Me.btnBuscarFichero.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBuscarFichero.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarFichero.Icono = CType(0, CapaRecursos.BotonNaranja.IconoBoton)
        Me.btnBuscarFichero.Image = Nothing
        Me.btnBuscarFichero.Location = New System.Drawing.Point(128, 14)
        Me.btnBuscarFichero.Name = "btnBuscarFichero"
        Me.btnBuscarFichero.Size = New System.Drawing.Size(98, 39)
        Me.btnBuscarFichero.TabIndex = 27
        Me.btnBuscarFichero.Text = "BUSCAR"
        Me.btnBuscarFichero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtrlWebcam1
        '
        Me.CtrlWebcam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CtrlWebcam1.Location = New System.Drawing.Point(6, 6)
        Me.CtrlWebcam1.Name = "CtrlWebcam1"
        Me.CtrlWebcam1.OrigenDeVideo = 0
        Me.CtrlWebcam1.Size = New System.Drawing.Size(346, 263)
        Me.CtrlWebcam1.TabIndex = 19
        Me.CtrlWebcam1.TabStop = False
        Me.CtrlWebcam1.TiempoCapturaEnMs = 20
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = True
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Icono = CType(0, CapaRecursos.BotonNaranja.IconoBoton)
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(16, 14)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(98, 39)
        Me.btnCancelar.TabIndex = 28
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zFormFotosCapturaWebcam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 344)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "zFormFotosCapturaWebcam"
        Me.Text = "Webcam"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.CtrlWebcam1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CtrlWebcam1 As HAL_Webcam
    Friend WithEvents btnFoto As CapaRecursos.BotonNaranja
    Friend WithEvents btnBuscarFichero As CapaRecursos.BotonNaranja
    Friend WithEvents btnCancelar As CapaRecursos.BotonNaranja
End Class
