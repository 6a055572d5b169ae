<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zMsgBox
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
        Me.Icono = New System.Windows.Forms.PictureBox()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.Boton1 = New CapaRecursos.BotonNaranja()
        Me.Boton2 = New CapaRecursos.BotonNaranja()
        Me.Boton3 = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Icono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Boton2)
        Me.PanelPie.Controls.Add(Me.Boton1)
        Me.PanelPie.Controls.Add(Me.Boton3)
        Me.PanelPie.Location = New System.Drawing.Point(0, 184)
        Me.PanelPie.Size = New System.Drawing.Size(454, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(454, 253)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Icono
        '
        Me.Icono.BackColor = System.Drawing.Color.Transparent
        Me.Icono.Image = Global.CapaUtil.My.Resources.Resources.msgbox_info
        Me.Icono.Location = New System.Drawing.Point(199, 7)
        Me.Icono.Name = "Icono"
        Me.Icono.Size = New System.Drawing.Size(43, 44)
        Me.Icono.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Icono.TabIndex = 3
        Me.Icono.TabStop = False
        '
        'lblAviso
        '
        Me.lblAviso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblAviso.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAviso.Location = New System.Drawing.Point(10, 68)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(421, 92)
        Me.lblAviso.TabIndex = 33
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Boton1
        '
        Me.Boton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Boton1.BackColor = System.Drawing.Color.Transparent
        Me.Boton1.ConHover = True
        Me.Boton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Boton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Boton1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.Boton1.Image = Nothing
        Me.Boton1.Location = New System.Drawing.Point(313, 12)
        Me.Boton1.Name = "Boton1"
        Me.Boton1.Size = New System.Drawing.Size(122, 44)
        Me.Boton1.TabIndex = 81
        Me.Boton1.Text = "XXX"
        Me.Boton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Boton2
        '
        Me.Boton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Boton2.BackColor = System.Drawing.Color.Transparent
        Me.Boton2.ConHover = True
        Me.Boton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Boton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Boton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.Boton2.Image = Nothing
        Me.Boton2.Location = New System.Drawing.Point(169, 12)
        Me.Boton2.Name = "Boton2"
        Me.Boton2.Size = New System.Drawing.Size(122, 44)
        Me.Boton2.TabIndex = 80
        Me.Boton2.Text = "XXX"
        Me.Boton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Boton3
        '
        Me.Boton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Boton3.BackColor = System.Drawing.Color.Transparent
        Me.Boton3.ConHover = True
        Me.Boton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Boton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Boton3.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.Boton3.Image = Nothing
        Me.Boton3.Location = New System.Drawing.Point(25, 12)
        Me.Boton3.Name = "Boton3"
        Me.Boton3.Size = New System.Drawing.Size(122, 44)
        Me.Boton3.TabIndex = 79
        Me.Boton3.Text = "XXX"
        Me.Boton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Icono)
        Me.Panel1.Controls.Add(Me.lblAviso)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(442, 172)
        Me.Panel1.TabIndex = 34
        '
        'zMsgBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 253)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "zMsgBox"
        Me.Text = "¡ A T E N C I Ó N !"
        Me.TopMost = True
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.Icono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#Disable Warning BC42321 ' La propiedad 'AutoCloseTimer' es una redefinición y no se puede sobrecargar por niveles de accesibilidad de propiedad diferentes.
#Disable Warning BC42321 ' La propiedad 'AutoCloseTimer' es una redefinición y no se puede sobrecargar por niveles de accesibilidad de propiedad diferentes.
    Friend WithEvents Boton3 As CapaRecursos.BotonNaranja
    Friend WithEvents Boton1 As CapaRecursos.BotonNaranja
    Friend WithEvents Boton2 As CapaRecursos.BotonNaranja
    Friend WithEvents Icono As System.Windows.Forms.PictureBox
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents Panel1 As Panel
#Enable Warning BC42321 ' La propiedad 'AutoCloseTimer' es una redefinición y no se puede sobrecargar por niveles de accesibilidad de propiedad diferentes.
#Enable Warning BC42321 ' La propiedad 'AutoCloseTimer' es una redefinición y no se puede sobrecargar por niveles de accesibilidad de propiedad diferentes.

End Class
