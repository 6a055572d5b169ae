<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GenerateValleyFileForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim UiApTe2_Salir As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UiApTe2_Traspasar As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UiApTe_FechaInicial As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim UiApTe_FechaFinal As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ClientEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ClientLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchClientButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EndSerieEditor = New CapaUtil.TellaNoEditorTexto()
        Me.SearchEndSerieButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartSerieEditor = New CapaUtil.TellaNoEditorTexto()
        Me.SearchStartSerieButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchRouteButton = New CapaUtil.TellaNoBotonClick()
        Me.RouteFileLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SearchDate2Button = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SearchDate1Button = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.FechaInicial = New CapaUtil.TellaNoEditorFecha()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndSerieEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartSerieEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 265)
        Me.PanelPie.Size = New System.Drawing.Size(645, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(645, 334)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.ClientEditor)
        Me.Panel1.Controls.Add(Me.ClientLabel)
        Me.Panel1.Controls.Add(Me.SearchClientButton)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.EndSerieEditor)
        Me.Panel1.Controls.Add(Me.SearchEndSerieButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.StartSerieEditor)
        Me.Panel1.Controls.Add(Me.SearchStartSerieButton)
        Me.Panel1.Controls.Add(Me.SearchRouteButton)
        Me.Panel1.Controls.Add(Me.RouteFileLabel)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.SearchDate2Button)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.SearchDate1Button)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(634, 257)
        Me.Panel1.TabIndex = 23
        '
        'ClientEditor
        '
        Me.ClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientEditor.Location = New System.Drawing.Point(144, 134)
        Me.ClientEditor.MaxLength = 5
        Me.ClientEditor.Name = "Cliente"
        Me.ClientEditor.Size = New System.Drawing.Size(62, 22)
        Me.ClientEditor.TabIndex = 129
        '
        'ClientLabel
        '
        Me.ClientLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientLabel.Location = New System.Drawing.Point(250, 133)
        Me.ClientLabel.Name = "LblCliente"
        Me.ClientLabel.Size = New System.Drawing.Size(337, 22)
        Me.ClientLabel.TabIndex = 127
        Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClientLabel.Value = Nothing
        Me.ClientLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchClientButton
        '
        Me.SearchClientButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchClientButton.CausesValidation = False
        Me.SearchClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchClientButton.Location = New System.Drawing.Point(212, 133)
        Me.SearchClientButton.Name = "BurcarCliente"
        Me.SearchClientButton.Size = New System.Drawing.Size(35, 22)
        Me.SearchClientButton.TabIndex = 128
        Me.SearchClientButton.TabStop = False
        Me.SearchClientButton.Text = ". . ."
        Me.SearchClientButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 23)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "Cliente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndSerieEditor
        '
        Me.EndSerieEditor.AutoSize = False
        Me.EndSerieEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndSerieEditor.Location = New System.Drawing.Point(436, 26)
        Me.EndSerieEditor.Name = "SerieFinal"
        Me.EndSerieEditor.Size = New System.Drawing.Size(100, 21)
        Me.EndSerieEditor.TabIndex = 125
        '
        'SearchEndSerieButton
        '
        Me.SearchEndSerieButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchEndSerieButton.CausesValidation = False
        Me.SearchEndSerieButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEndSerieButton.Location = New System.Drawing.Point(542, 26)
        Me.SearchEndSerieButton.Name = "BuscarSerieFin"
        Me.SearchEndSerieButton.Size = New System.Drawing.Size(45, 21)
        Me.SearchEndSerieButton.TabIndex = 124
        Me.SearchEndSerieButton.TabStop = False
        Me.SearchEndSerieButton.Text = ". . ."
        Me.SearchEndSerieButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(340, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 21)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Serie Final"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartSerieEditor
        '
        Me.StartSerieEditor.AutoSize = False
        Me.StartSerieEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSerieEditor.Location = New System.Drawing.Point(144, 26)
        Me.StartSerieEditor.Name = "SerieInicial"
        Me.StartSerieEditor.Size = New System.Drawing.Size(100, 21)
        Me.StartSerieEditor.TabIndex = 112
        '
        'SearchStartSerieButton
        '
        Me.SearchStartSerieButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchStartSerieButton.CausesValidation = False
        Me.SearchStartSerieButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchStartSerieButton.Location = New System.Drawing.Point(250, 26)
        Me.SearchStartSerieButton.Name = "BuscarSerieIni"
        Me.SearchStartSerieButton.Size = New System.Drawing.Size(45, 21)
        Me.SearchStartSerieButton.TabIndex = 106
        Me.SearchStartSerieButton.TabStop = False
        Me.SearchStartSerieButton.Text = ". . ."
        Me.SearchStartSerieButton.UseVisualStyleBackColor = True
        '
        'SearchRouteButton
        '
        Me.SearchRouteButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchRouteButton.CausesValidation = False
        Me.SearchRouteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchRouteButton.Location = New System.Drawing.Point(542, 196)
        Me.SearchRouteButton.Name = "BuscarRuta"
        Me.SearchRouteButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchRouteButton.TabIndex = 103
        Me.SearchRouteButton.TabStop = False
        Me.SearchRouteButton.Text = ". . ."
        Me.SearchRouteButton.UseVisualStyleBackColor = True
        '
        'RouteFileLabel
        '
        Me.RouteFileLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RouteFileLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RouteFileLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RouteFileLabel.Location = New System.Drawing.Point(144, 196)
        Me.RouteFileLabel.Name = "RutaFichero"
        Me.RouteFileLabel.Size = New System.Drawing.Size(392, 23)
        Me.RouteFileLabel.TabIndex = 102
        Me.RouteFileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RouteFileLabel.Value = Nothing
        Me.RouteFileLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(38, 196)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 23)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "Ruta Fichero"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(38, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 21)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "Serie Inicial"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDate2Button
        '
        Me.SearchDate2Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate2Button.CausesValidation = False
        Me.SearchDate2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate2Button.Location = New System.Drawing.Point(542, 71)
        Me.SearchDate2Button.Name = "BuscarFecha2"
        Me.SearchDate2Button.Size = New System.Drawing.Size(45, 21)
        Me.SearchDate2Button.TabIndex = 78
        Me.SearchDate2Button.TabStop = False
        Me.SearchDate2Button.Text = ". . ."
        Me.SearchDate2Button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(340, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 21)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDate1Button
        '
        Me.SearchDate1Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate1Button.CausesValidation = False
        Me.SearchDate1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate1Button.Location = New System.Drawing.Point(250, 71)
        Me.SearchDate1Button.Name = "BuscarFecha1"
        Me.SearchDate1Button.Size = New System.Drawing.Size(45, 21)
        Me.SearchDate1Button.TabIndex = 76
        Me.SearchDate1Button.TabStop = False
        Me.SearchDate1Button.Text = ". . ."
        Me.SearchDate1Button.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(38, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 21)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = UiApTe2_Salir
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(52, 17)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = UiApTe2_Salir
        Me.ExitButton.Size = New System.Drawing.Size(141, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = UiApTe2_Traspasar
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Pasar
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(460, 17)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = UiApTe2_Traspasar
        Me.TransferButton.Size = New System.Drawing.Size(141, 33)
        Me.TransferButton.TabIndex = 96
        Me.TransferButton.Text = "Traspasar"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FechaInicial
        '
        UiApTe_FechaInicial.BackColor = System.Drawing.Color.White
        UiApTe_FechaInicial.BackColorDisabled = System.Drawing.Color.White
        Me.FechaInicial.Appearance = UiApTe_FechaInicial
        Me.FechaInicial.DataFilter = zFiltroGridFecha1
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FechaInicial.Location = New System.Drawing.Point(144, 70)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(100, 22)
        Me.FechaInicial.TabIndex = 130
        '
        'EndDateEditor
        '
        UiApTe_FechaFinal.BackColor = System.Drawing.Color.White
        UiApTe_FechaFinal.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = UiApTe_FechaFinal
        Me.EndDateEditor.DataFilter = zFiltroGridFecha2
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EndDateEditor.Location = New System.Drawing.Point(436, 70)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(100, 22)
        Me.EndDateEditor.TabIndex = 131
        '
        'FormGenerarFicheroValley
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 334)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormGenerarFicheroValley"
        Me.ShowInTaskbar = False
        Me.Text = "GENERAR FICHERO V-VALLEY"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndSerieEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartSerieEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents SearchDate2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As Label
    Friend WithEvents SearchDate1Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents SearchRouteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RouteFileLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As Label
    Friend WithEvents SearchStartSerieButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents StartSerieEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EndSerieEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SearchEndSerieButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ClientEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ClientLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorFecha
    Dim WithEvents Foco As CapaUtil.zClsFoco

End Class
