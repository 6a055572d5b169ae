<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlTpvLecturasScroller
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.PanelOpciones = New System.Windows.Forms.FlowLayoutPanel()
        Me.BtnPgUp = New CapaRecursos.BotonNaranja()
        Me.BtnDown = New CapaRecursos.BotonNaranja()
        Me.BtnPgDwn = New CapaRecursos.BotonNaranja()
        Me.BtnUp = New CapaRecursos.BotonNaranja()
        Me.PanelScroll = New System.Windows.Forms.Panel()
        Me.PanelScroll.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelOpciones
        '
        Me.PanelOpciones.BackColor = System.Drawing.Color.Peru
        Me.PanelOpciones.Location = New System.Drawing.Point(0, 0)
        Me.PanelOpciones.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelOpciones.Name = "PanelOpciones"
        Me.PanelOpciones.Size = New System.Drawing.Size(388, 440)
        Me.PanelOpciones.TabIndex = 55
        '
        'BtnPgUp
        '
        Me.BtnPgUp.BackColor = System.Drawing.Color.Transparent
        Me.BtnPgUp.ConHover = True
        Me.BtnPgUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnPgUp.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.BtnPgUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPgUp.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArribaDoble
        Me.BtnPgUp.Image = Nothing
        Me.BtnPgUp.Location = New System.Drawing.Point(4, 4)
        Me.BtnPgUp.Name = "BtnPgUp"
        Me.BtnPgUp.Size = New System.Drawing.Size(40, 40)
        Me.BtnPgUp.TabIndex = 54
        Me.BtnPgUp.Text = Nothing
        Me.BtnPgUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDown
        '
        Me.BtnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnDown.BackColor = System.Drawing.Color.Transparent
        Me.BtnDown.ConHover = True
        Me.BtnDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDown.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.BtnDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDown.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.BtnDown.Image = Nothing
        Me.BtnDown.Location = New System.Drawing.Point(4, 350)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.Size = New System.Drawing.Size(40, 40)
        Me.BtnDown.TabIndex = 1
        Me.BtnDown.Text = Nothing
        Me.BtnDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPgDwn
        '
        Me.BtnPgDwn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPgDwn.BackColor = System.Drawing.Color.Transparent
        Me.BtnPgDwn.ConHover = True
        Me.BtnPgDwn.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnPgDwn.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.BtnPgDwn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPgDwn.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajoDoble
        Me.BtnPgDwn.Image = Nothing
        Me.BtnPgDwn.Location = New System.Drawing.Point(4, 396)
        Me.BtnPgDwn.Name = "BtnPgDwn"
        Me.BtnPgDwn.Size = New System.Drawing.Size(40, 40)
        Me.BtnPgDwn.TabIndex = 53
        Me.BtnPgDwn.Text = Nothing
        Me.BtnPgDwn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnUp
        '
        Me.BtnUp.BackColor = System.Drawing.Color.Transparent
        Me.BtnUp.ConHover = True
        Me.BtnUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnUp.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.BtnUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUp.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BtnUp.Image = Nothing
        Me.BtnUp.Location = New System.Drawing.Point(4, 50)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.Size = New System.Drawing.Size(40, 40)
        Me.BtnUp.TabIndex = 52
        Me.BtnUp.Text = Nothing
        Me.BtnUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelScroll
        '
        Me.PanelScroll.Controls.Add(Me.BtnDown)
        Me.PanelScroll.Controls.Add(Me.BtnPgDwn)
        Me.PanelScroll.Controls.Add(Me.BtnPgUp)
        Me.PanelScroll.Controls.Add(Me.BtnUp)
        Me.PanelScroll.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelScroll.Location = New System.Drawing.Point(339, 0)
        Me.PanelScroll.Name = "PanelScroll"
        Me.PanelScroll.Size = New System.Drawing.Size(49, 440)
        Me.PanelScroll.TabIndex = 56
        '
        'ctrlTpvLecturasScroller
        '
        Me.BackColor = System.Drawing.Color.Red
        Me.Controls.Add(Me.PanelScroll)
        Me.Controls.Add(Me.PanelOpciones)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.MaximumSize = New System.Drawing.Size(1000, 440)
        Me.Name = "ctrlTpvLecturasScroller"
        Me.Size = New System.Drawing.Size(388, 440)
        Me.PanelScroll.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelOpciones As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BtnPgUp As CapaRecursos.BotonNaranja
    Friend WithEvents BtnDown As CapaRecursos.BotonNaranja
    Friend WithEvents BtnPgDwn As CapaRecursos.BotonNaranja
    Friend WithEvents BtnUp As CapaRecursos.BotonNaranja
    Friend WithEvents PanelScroll As System.Windows.Forms.Panel
End Class
