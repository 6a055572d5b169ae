Partial Class SalesTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    Friend WithEvents btnAceptar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents btnCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents btnAyuda As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents btnTerminal2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents btnTerminal1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalFinal As System.Windows.Forms.TextBox
    Friend WithEvents TerminalInicial As System.Windows.Forms.TextBox
    Friend WithEvents FechaFinal As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.btnAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.btnCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.btnAyuda = New CapaUtil.TellaNoBotonSinFoco()
        Me.btnTerminal2 = New CapaUtil.TellaNoBotonClick()
        Me.btnTerminal1 = New CapaUtil.TellaNoBotonClick()
        Me.TerminalFinal = New System.Windows.Forms.TextBox()
        Me.TerminalInicial = New System.Windows.Forms.TextBox()
        Me.FechaFinal = New CapaUtil.TellaNoEditorFecha()
        Me.FechaInicial = New CapaUtil.TellaNoEditorFecha()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.btnAceptar)
        Me.PanelPie.Controls.Add(Me.btnAyuda)
        Me.PanelPie.Controls.Add(Me.btnCancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 85)
        Me.PanelPie.Size = New System.Drawing.Size(640, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(640, 154)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'btnAceptar
        '
        Me.btnAceptar.Appearance = Appearance1
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.ConHover = True
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.btnAceptar.Image = Nothing
        Me.btnAceptar.Location = New System.Drawing.Point(479, 16)
        Me.btnAceptar.Name = "Button3"
        Me.btnAceptar.PressedAppearance = Appearance1
        Me.btnAceptar.Size = New System.Drawing.Size(142, 34)
        Me.btnAceptar.TabIndex = 2
        Me.btnAceptar.Text = "ACEPTAR"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btnCancelar
        '
        Me.btnCancelar.Appearance = Appearance2
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.ConHover = True
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.Location = New System.Drawing.Point(20, 16)
        Me.btnCancelar.Name = "Button2"
        Me.btnCancelar.PressedAppearance = Appearance2
        Me.btnCancelar.Size = New System.Drawing.Size(142, 34)
        Me.btnCancelar.TabIndex = 1
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'btnAyuda
        '
        Me.btnAyuda.Appearance = Appearance3
        Me.btnAyuda.BackColor = System.Drawing.Color.Transparent
        Me.btnAyuda.ConHover = True
        Me.btnAyuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAyuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAyuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.btnAyuda.Image = Nothing
        Me.btnAyuda.Location = New System.Drawing.Point(248, 16)
        Me.btnAyuda.Name = "Button1"
        Me.btnAyuda.PressedAppearance = Appearance3
        Me.btnAyuda.Size = New System.Drawing.Size(142, 34)
        Me.btnAyuda.TabIndex = 0
        Me.btnAyuda.Text = "AYUDA"
        Me.btnAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAyuda.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'btnTerminal2
        '
        Me.btnTerminal2.BackColor = System.Drawing.Color.Transparent
        Me.btnTerminal2.CausesValidation = False
        Me.btnTerminal2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTerminal2.Location = New System.Drawing.Point(547, 42)
        Me.btnTerminal2.Name = "BuscarTerminal2"
        Me.btnTerminal2.Size = New System.Drawing.Size(47, 21)
        Me.btnTerminal2.TabIndex = 47
        Me.btnTerminal2.TabStop = False
        Me.btnTerminal2.Text = ". . ."
        Me.btnTerminal2.UseVisualStyleBackColor = False
        '
        'btnTerminal1
        '
        Me.btnTerminal1.BackColor = System.Drawing.Color.LightGray
        Me.btnTerminal1.CausesValidation = False
        Me.btnTerminal1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTerminal1.ForeColor = System.Drawing.Color.Black
        Me.btnTerminal1.Location = New System.Drawing.Point(547, 11)
        Me.btnTerminal1.Name = "BuscarTerminal1"
        Me.btnTerminal1.Size = New System.Drawing.Size(47, 21)
        Me.btnTerminal1.TabIndex = 46
        Me.btnTerminal1.TabStop = False
        Me.btnTerminal1.Text = ". . ."
        Me.btnTerminal1.UseVisualStyleBackColor = False
        '
        'TerminalFinal
        '
        Me.TerminalFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalFinal.Location = New System.Drawing.Point(444, 42)
        Me.TerminalFinal.MaxLength = 5
        Me.TerminalFinal.Name = "TerminalFinal"
        Me.TerminalFinal.Size = New System.Drawing.Size(97, 21)
        Me.TerminalFinal.TabIndex = 8
        '
        'TerminalInicial
        '
        Me.TerminalInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalInicial.Location = New System.Drawing.Point(444, 11)
        Me.TerminalInicial.MaxLength = 5
        Me.TerminalInicial.Name = "TerminalInicial"
        Me.TerminalInicial.Size = New System.Drawing.Size(97, 21)
        Me.TerminalInicial.TabIndex = 7
        '
        'FechaFinal
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.FechaFinal.Appearance = Appearance4
        Me.FechaFinal.DataFilter = ZFiltroGridFecha1
        Me.FechaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaFinal.Location = New System.Drawing.Point(165, 41)
        Me.FechaFinal.Name = "FechaFinal"
        Me.FechaFinal.Size = New System.Drawing.Size(97, 22)
        Me.FechaFinal.TabIndex = 6
        '
        'FechaInicial
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.FechaInicial.Appearance = Appearance5
        Me.FechaInicial.DataFilter = ZFiltroGridFecha2
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(165, 10)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(97, 22)
        Me.FechaInicial.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(314, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Terminal Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(314, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Terminal Inicial"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Fecha Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Fecha Inicial"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnTerminal2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnTerminal1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TerminalFinal)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TerminalInicial)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.FechaFinal)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(628, 73)
        Me.Panel1.TabIndex = 3
        '
        'SalesTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 154)
        Me.Name = "FormTraspasoVentas"
        Me.ShowInTaskbar = False
        Me.Text = "ACTUALIZAR ALMACÉN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
