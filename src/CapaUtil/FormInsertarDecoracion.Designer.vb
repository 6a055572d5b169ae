<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInsertarDecoracion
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.BarrasHorFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.ZBotonLinea = New CapaUtil.TellaNoBotonSinFoco
        Me.ZBotonCancelar = New CapaUtil.TellaNoBotonSinFoco
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.TabControlAdv1 = New Syncfusion.Windows.Forms.Tools.TabControlAdv
        Me.Barras = New Syncfusion.Windows.Forms.Tools.TabPageAdv
        Me.Decoracion = New Syncfusion.Windows.Forms.Tools.TabPageAdv
        Me.BarraHorVert = New Syncfusion.Windows.Forms.Tools.TabControlAdv
        Me.BarrasHorizontal = New Syncfusion.Windows.Forms.Tools.TabPageAdv
        Me.BarrasVertical = New Syncfusion.Windows.Forms.Tools.TabPageAdv
        Me.DecoracionFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.BarrasVertFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TabControlAdv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlAdv1.SuspendLayout()
        Me.Barras.SuspendLayout()
        Me.Decoracion.SuspendLayout()
        CType(Me.BarraHorVert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarraHorVert.SuspendLayout()
        Me.BarrasHorizontal.SuspendLayout()
        Me.BarrasVertical.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ZBotonCancelar)
        Me.PanelPie.Controls.Add(Me.ZBotonLinea)
        Me.PanelPie.Location = New System.Drawing.Point(0, 635)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControlAdv1)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControlAdv1, 0)
        '
        'BarrasHorFlowLayoutPanel
        '
        Me.BarrasHorFlowLayoutPanel.AutoScroll = True
        Me.BarrasHorFlowLayoutPanel.AutoSize = True
        Me.BarrasHorFlowLayoutPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BarrasHorFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarrasHorFlowLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.BarrasHorFlowLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.BarrasHorFlowLayoutPanel.MinimumSize = New System.Drawing.Size(100, 100)
        Me.BarrasHorFlowLayoutPanel.Name = "BarrasHorFlowLayoutPanel"
        Me.BarrasHorFlowLayoutPanel.Size = New System.Drawing.Size(921, 571)
        Me.BarrasHorFlowLayoutPanel.TabIndex = 17
        '
        'ZBotonLinea
        '
        Me.ZBotonLinea.Appearance = Appearance1
        Me.ZBotonLinea.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonLinea.ConHover = True
        Me.ZBotonLinea.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonLinea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonLinea.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ZBotonLinea.Image = Nothing
        Me.ZBotonLinea.Location = New System.Drawing.Point(16, 14)
        Me.ZBotonLinea.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.ZBotonLinea.Name = "ZBotonLinea"
        Me.ZBotonLinea.PressedAppearance = Appearance1
        Me.ZBotonLinea.Size = New System.Drawing.Size(166, 39)
        Me.ZBotonLinea.TabIndex = 23
        Me.ZBotonLinea.Text = "RECTÁNGULO"
        Me.ZBotonLinea.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonLinea.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonCancelar
        '
        Me.ZBotonCancelar.Appearance = Appearance2
        Me.ZBotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCancelar.ConHover = True
        Me.ZBotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ZBotonCancelar.Image = Nothing
        Me.ZBotonCancelar.Location = New System.Drawing.Point(821, 14)
        Me.ZBotonCancelar.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.ZBotonCancelar.Name = "ZBotonCancelar"
        Me.ZBotonCancelar.PressedAppearance = Appearance2
        Me.ZBotonCancelar.Size = New System.Drawing.Size(162, 39)
        Me.ZBotonCancelar.TabIndex = 22
        Me.ZBotonCancelar.Text = "CANCELAR"
        Me.ZBotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'TabControlAdv1
        '
        Me.TabControlAdv1.ActiveTabColor = System.Drawing.Color.Gainsboro
        Me.TabControlAdv1.ActiveTabFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TabControlAdv1.ActiveTabForeColor = System.Drawing.Color.Empty
        Me.TabControlAdv1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControlAdv1.BackColor = System.Drawing.Color.White
        Me.TabControlAdv1.BeforeTouchSize = New System.Drawing.Size(959, 611)
        Me.TabControlAdv1.CloseButtonForeColor = System.Drawing.Color.Empty
        Me.TabControlAdv1.CloseButtonHoverForeColor = System.Drawing.Color.Empty
        Me.TabControlAdv1.CloseButtonPressedForeColor = System.Drawing.Color.Empty
        Me.TabControlAdv1.CloseTabOnMiddleClick = False
        Me.TabControlAdv1.Controls.Add(Me.Barras)
        Me.TabControlAdv1.Controls.Add(Me.Decoracion)
        Me.TabControlAdv1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlAdv1.InactiveTabColor = System.Drawing.Color.White
        Me.TabControlAdv1.InActiveTabForeColor = System.Drawing.Color.Empty
        Me.TabControlAdv1.Location = New System.Drawing.Point(17, 12)
        Me.TabControlAdv1.Name = "TabControlAdv1"
        Me.TabControlAdv1.SeparatorColor = System.Drawing.SystemColors.ControlDark
        Me.TabControlAdv1.ShowSeparator = False
        Me.TabControlAdv1.Size = New System.Drawing.Size(959, 611)
        Me.TabControlAdv1.TabIndex = 18
        Me.TabControlAdv1.TabPanelBackColor = System.Drawing.Color.White
        Me.TabControlAdv1.TabStyle = GetType(Syncfusion.Windows.Forms.Tools.TabRenderer2D)
        Me.TabControlAdv1.ThemeName = "TabRenderer2D"
        '
        'Barras
        '
        Me.Barras.Controls.Add(Me.BarraHorVert)
        Me.Barras.Image = Nothing
        Me.Barras.ImageSize = New System.Drawing.Size(16, 16)
        Me.Barras.Location = New System.Drawing.Point(33, 1)
        Me.Barras.Name = "Barras"
        Me.Barras.ShowCloseButton = True
        Me.Barras.Size = New System.Drawing.Size(924, 608)
        Me.Barras.TabIndex = 1
        Me.Barras.Text = "Barras"
        Me.Barras.ThemesEnabled = False
        '
        'Decoracion
        '
        Me.Decoracion.Controls.Add(Me.DecoracionFlowLayoutPanel)
        Me.Decoracion.Image = Nothing
        Me.Decoracion.ImageSize = New System.Drawing.Size(16, 16)
        Me.Decoracion.Location = New System.Drawing.Point(33, 1)
        Me.Decoracion.Name = "Decoracion"
        Me.Decoracion.ShowCloseButton = True
        Me.Decoracion.Size = New System.Drawing.Size(924, 608)
        Me.Decoracion.TabIndex = 2
        Me.Decoracion.Text = "Decoracíón"
        Me.Decoracion.ThemesEnabled = False
        '
        'BarraHorVert
        '
        Me.BarraHorVert.ActiveTabColor = System.Drawing.Color.Gainsboro
        Me.BarraHorVert.ActiveTabFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarraHorVert.ActiveTabForeColor = System.Drawing.Color.Empty
        Me.BarraHorVert.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.BarraHorVert.BeforeTouchSize = New System.Drawing.Size(924, 608)
        Me.BarraHorVert.CloseButtonForeColor = System.Drawing.Color.Empty
        Me.BarraHorVert.CloseButtonHoverForeColor = System.Drawing.Color.Empty
        Me.BarraHorVert.CloseButtonPressedForeColor = System.Drawing.Color.Empty
        Me.BarraHorVert.CloseTabOnMiddleClick = False
        Me.BarraHorVert.Controls.Add(Me.BarrasHorizontal)
        Me.BarraHorVert.Controls.Add(Me.BarrasVertical)
        Me.BarraHorVert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraHorVert.InactiveTabColor = System.Drawing.Color.White
        Me.BarraHorVert.InActiveTabForeColor = System.Drawing.Color.Empty
        Me.BarraHorVert.Location = New System.Drawing.Point(0, 0)
        Me.BarraHorVert.Name = "BarraHorVert"
        Me.BarraHorVert.SeparatorColor = System.Drawing.SystemColors.ControlDark
        Me.BarraHorVert.ShowSeparator = False
        Me.BarraHorVert.Size = New System.Drawing.Size(924, 608)
        Me.BarraHorVert.TabIndex = 18
        Me.BarraHorVert.TabPanelBackColor = System.Drawing.Color.White
        Me.BarraHorVert.TabStyle = GetType(Syncfusion.Windows.Forms.Tools.TabRenderer2D)
        Me.BarraHorVert.ThemeName = "TabRenderer2D"
        '
        'BarrasHorizontal
        '
        Me.BarrasHorizontal.Controls.Add(Me.BarrasHorFlowLayoutPanel)
        Me.BarrasHorizontal.Image = My.Resources.Resources.linea_h
        Me.BarrasHorizontal.ImageSize = New System.Drawing.Size(30, 4)
        Me.BarrasHorizontal.Location = New System.Drawing.Point(1, 2)
        Me.BarrasHorizontal.Name = "BarrasHorizontal"
        Me.BarrasHorizontal.ShowCloseButton = True
        Me.BarrasHorizontal.Size = New System.Drawing.Size(921, 571)
        Me.BarrasHorizontal.TabIndex = 1
        Me.BarrasHorizontal.Text = "Horizontal"
        Me.BarrasHorizontal.ThemesEnabled = False
        '
        'BarrasVertical
        '
        Me.BarrasVertical.Controls.Add(Me.BarrasVertFlowLayoutPanel)
        Me.BarrasVertical.Image = My.Resources.Resources.linea_v
        Me.BarrasVertical.ImageSize = New System.Drawing.Size(4, 26)
        Me.BarrasVertical.Location = New System.Drawing.Point(1, 2)
        Me.BarrasVertical.Name = "BarrasVertical"
        Me.BarrasVertical.ShowCloseButton = True
        Me.BarrasVertical.Size = New System.Drawing.Size(921, 571)
        Me.BarrasVertical.TabIndex = 2
        Me.BarrasVertical.Text = "Vertical"
        Me.BarrasVertical.ThemesEnabled = False
        '
        'DecoracionFlowLayoutPanel
        '
        Me.DecoracionFlowLayoutPanel.AutoScroll = True
        Me.DecoracionFlowLayoutPanel.AutoSize = True
        Me.DecoracionFlowLayoutPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DecoracionFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DecoracionFlowLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.DecoracionFlowLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.DecoracionFlowLayoutPanel.MinimumSize = New System.Drawing.Size(100, 100)
        Me.DecoracionFlowLayoutPanel.Name = "DecoracionFlowLayoutPanel"
        Me.DecoracionFlowLayoutPanel.Size = New System.Drawing.Size(924, 608)
        Me.DecoracionFlowLayoutPanel.TabIndex = 18
        '
        'BarrasVertFlowLayoutPanel
        '
        Me.BarrasVertFlowLayoutPanel.AutoScroll = True
        Me.BarrasVertFlowLayoutPanel.AutoSize = True
        Me.BarrasVertFlowLayoutPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BarrasVertFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarrasVertFlowLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.BarrasVertFlowLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.BarrasVertFlowLayoutPanel.MinimumSize = New System.Drawing.Size(100, 100)
        Me.BarrasVertFlowLayoutPanel.Name = "BarrasVertFlowLayoutPanel"
        Me.BarrasVertFlowLayoutPanel.Size = New System.Drawing.Size(921, 571)
        Me.BarrasVertFlowLayoutPanel.TabIndex = 18
        '
        'FormInsertarDecoracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(1000, 750)
        Me.Name = "FormInsertarDecoracion"
        Me.ShowInTaskbar = False
        Me.Text = "Insertar objetos y decoración"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.TabControlAdv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlAdv1.ResumeLayout(False)
        Me.Barras.ResumeLayout(False)
        Me.Decoracion.ResumeLayout(False)
        Me.Decoracion.PerformLayout()
        CType(Me.BarraHorVert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarraHorVert.ResumeLayout(False)
        Me.BarrasHorizontal.ResumeLayout(False)
        Me.BarrasHorizontal.PerformLayout()
        Me.BarrasVertical.ResumeLayout(False)
        Me.BarrasVertical.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ZBotonCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BarrasHorFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ZBotonLinea As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TabControlAdv1 As Syncfusion.Windows.Forms.Tools.TabControlAdv
    Friend WithEvents Barras As Syncfusion.Windows.Forms.Tools.TabPageAdv
    Friend WithEvents Decoracion As Syncfusion.Windows.Forms.Tools.TabPageAdv
    Friend WithEvents BarraHorVert As Syncfusion.Windows.Forms.Tools.TabControlAdv
    Friend WithEvents BarrasHorizontal As Syncfusion.Windows.Forms.Tools.TabPageAdv
    Friend WithEvents BarrasVertical As Syncfusion.Windows.Forms.Tools.TabPageAdv
    Friend WithEvents DecoracionFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BarrasVertFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel

End Class
