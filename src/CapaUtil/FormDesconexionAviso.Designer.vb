<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDesconexionAviso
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
        LabelMsgUnidadTemporal = New Label()
        LabelMsgReintentar = New Label()
        btn_cancelar = New CapaRecursos.BotonNaranja()
        btn_UdLocalTemporal = New CapaRecursos.BotonNaranja()
        BotonReintentar = New CapaRecursos.BotonNaranja()
        Panel2 = New Panel()
        Panel3 = New Panel()
        LabelMsgError = New Label()
        PanelMsgError = New Panel()
        PictureBox1 = New PictureBox()
        PanelPie.SuspendLayout()
        PanelPpal.SuspendLayout()
        Panel2.SuspendLayout()
        Panel3.SuspendLayout()
        PanelMsgError.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PanelPie
        ' 
        PanelPie.Controls.Add(btn_cancelar)
        PanelPie.Location = New Point(0, 280)
        PanelPie.Size = New Size(825, 69)
        ' 
        ' PanelPpal
        ' 
        PanelPpal.Controls.Add(PanelMsgError)
        PanelPpal.Controls.Add(Panel3)
        PanelPpal.Controls.Add(Panel2)
        PanelPpal.Size = New Size(825, 349)
        PanelPpal.Controls.SetChildIndex(Panel2, 0)
        PanelPpal.Controls.SetChildIndex(Panel3, 0)
        PanelPpal.Controls.SetChildIndex(PanelMsgError, 0)
        PanelPpal.Controls.SetChildIndex(PanelPie, 0)
        ' 
        ' LabelMsgUnidadTemporal
        ' 
        LabelMsgUnidadTemporal.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        LabelMsgUnidadTemporal.BackColor = Color.White
        LabelMsgUnidadTemporal.BorderStyle = BorderStyle.FixedSingle
        LabelMsgUnidadTemporal.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelMsgUnidadTemporal.ForeColor = Color.Black
        LabelMsgUnidadTemporal.Location = New Point(-1, -1)
        LabelMsgUnidadTemporal.Name = "LabelMsgUnidadTemporal"
        LabelMsgUnidadTemporal.Size = New Size(591, 65)
        LabelMsgUnidadTemporal.TabIndex = 86
        LabelMsgUnidadTemporal.Text = "LA CONFIGURACIÓN ACTUAL VA A ESTAR INACTIVA TEMPORALMENTE. POR UN PROBLEMA PUNTUAL ES NECESARIO TRABAJAR CON LOS DATOS LOCALES HASTA QUE PODAMOS REESTABLECER LA CONEXIÓN"
        LabelMsgUnidadTemporal.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LabelMsgReintentar
        ' 
        LabelMsgReintentar.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        LabelMsgReintentar.BackColor = Color.White
        LabelMsgReintentar.BorderStyle = BorderStyle.FixedSingle
        LabelMsgReintentar.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelMsgReintentar.ForeColor = Color.Black
        LabelMsgReintentar.Location = New Point(-1, -2)
        LabelMsgReintentar.Name = "LabelMsgReintentar"
        LabelMsgReintentar.Size = New Size(592, 65)
        LabelMsgReintentar.TabIndex = 85
        LabelMsgReintentar.Text = "LA CONFIGURACIÓN ACTUAL ES CORRECTA. SOLUCIONE LOS PROBLEMAS DE CONEXIÓN E INTENTE VOLVER A CONECTAR"
        LabelMsgReintentar.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' btn_cancelar
        ' 
        btn_cancelar.BackColor = Color.Transparent
        btn_cancelar.ConHover = True
        btn_cancelar.DialogResult = DialogResult.None
        btn_cancelar.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btn_cancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        btn_cancelar.Image = Nothing
        btn_cancelar.Location = New Point(331, 11)
        btn_cancelar.Name = "btn_cancelar"
        btn_cancelar.Size = New Size(160, 45)
        btn_cancelar.TabIndex = 87
        btn_cancelar.Text = "Salir"
        btn_cancelar.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' btn_UdLocalTemporal
        ' 
        btn_UdLocalTemporal.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        btn_UdLocalTemporal.BackColor = Color.Transparent
        btn_UdLocalTemporal.ConHover = True
        btn_UdLocalTemporal.DialogResult = DialogResult.None
        btn_UdLocalTemporal.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        btn_UdLocalTemporal.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btn_UdLocalTemporal.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        btn_UdLocalTemporal.Image = Nothing
        btn_UdLocalTemporal.Location = New Point(611, 9)
        btn_UdLocalTemporal.Name = "btn_UdLocalTemporal"
        btn_UdLocalTemporal.Size = New Size(160, 45)
        btn_UdLocalTemporal.TabIndex = 85
        btn_UdLocalTemporal.Text = "Unidad Local(Temporal)"
        btn_UdLocalTemporal.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' BotonReintentar
        ' 
        BotonReintentar.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        BotonReintentar.BackColor = Color.Transparent
        BotonReintentar.ConHover = True
        BotonReintentar.Cursor = Cursors.Default
        BotonReintentar.DialogResult = DialogResult.None
        BotonReintentar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        BotonReintentar.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        BotonReintentar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        BotonReintentar.Image = Nothing
        BotonReintentar.Location = New Point(612, 9)
        BotonReintentar.Name = "BotonReintentar"
        BotonReintentar.Size = New Size(160, 45)
        BotonReintentar.TabIndex = 87
        BotonReintentar.Text = "Reintentar"
        BotonReintentar.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Panel2
        ' 
        Panel2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel2.BackColor = Color.White
        Panel2.BorderStyle = BorderStyle.FixedSingle
        Panel2.Controls.Add(LabelMsgReintentar)
        Panel2.Controls.Add(BotonReintentar)
        Panel2.Location = New Point(15, 100)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(795, 64)
        Panel2.TabIndex = 89
        ' 
        ' Panel3
        ' 
        Panel3.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel3.BackColor = Color.White
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(LabelMsgUnidadTemporal)
        Panel3.Controls.Add(btn_UdLocalTemporal)
        Panel3.Location = New Point(16, 183)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(795, 65)
        Panel3.TabIndex = 90
        ' 
        ' LabelMsgError
        ' 
        LabelMsgError.BackColor = Color.White
        LabelMsgError.Dock = DockStyle.Fill
        LabelMsgError.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        LabelMsgError.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        LabelMsgError.Location = New Point(65, 0)
        LabelMsgError.Name = "LabelMsgError"
        LabelMsgError.Padding = New Padding(0, 0, 60, 0)
        LabelMsgError.Size = New Size(729, 61)
        LabelMsgError.TabIndex = 91
        LabelMsgError.Text = "Error de conexión"
        LabelMsgError.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' PanelMsgError
        ' 
        PanelMsgError.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        PanelMsgError.BackColor = Color.White
        PanelMsgError.BorderStyle = BorderStyle.FixedSingle
        PanelMsgError.Controls.Add(LabelMsgError)
        PanelMsgError.Controls.Add(PictureBox1)
        PanelMsgError.Location = New Point(15, 18)
        PanelMsgError.Name = "PanelMsgError"
        PanelMsgError.Size = New Size(796, 63)
        PanelMsgError.TabIndex = 92
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Dock = DockStyle.Left
        PictureBox1.Image = My.Resources.Resources.msgbox_stop
        PictureBox1.Location = New Point(0, 0)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(65, 61)
        PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
        PictureBox1.TabIndex = 92
        PictureBox1.TabStop = False
        ' 
        ' FormDesconexionAviso
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(825, 349)
        Name = "FormDesconexionAviso"
        Text = "¡Atención!"
        TopMost = True
        PanelPie.ResumeLayout(False)
        PanelPpal.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        PanelMsgError.ResumeLayout(False)
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents LabelMsgUnidadTemporal As Label
    Friend WithEvents LabelMsgReintentar As Label
    Friend WithEvents btn_cancelar As CapaRecursos.BotonNaranja
    Friend WithEvents btn_UdLocalTemporal As CapaRecursos.BotonNaranja
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents BotonReintentar As CapaRecursos.BotonNaranja
    Friend WithEvents PanelMsgError As Panel
    Friend WithEvents LabelMsgError As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
