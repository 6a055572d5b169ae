<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContaplusRemittanceTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SearchPathButton = New CapaUtil.TellaNoBotonClick()
        Me.FilePathLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FinalDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FechaInicial = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchDate2Button = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SearchDate1Button = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HistoryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HistoryButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 178)
        Me.PanelPie.Size = New System.Drawing.Size(640, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(640, 247)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SearchPathButton)
        Me.Panel1.Controls.Add(Me.FilePathLabelFormat)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.FinalDateEditor)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.SearchDate2Button)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.SearchDate1Button)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(629, 166)
        Me.Panel1.TabIndex = 22
        '
        'SearchPathButton
        '
        Me.SearchPathButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchPathButton.CausesValidation = False
        Me.SearchPathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchPathButton.Location = New System.Drawing.Point(530, 95)
        Me.SearchPathButton.Name = "BuscarRuta"
        Me.SearchPathButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchPathButton.TabIndex = 100
        Me.SearchPathButton.TabStop = False
        Me.SearchPathButton.Text = ". . ."
        Me.SearchPathButton.UseVisualStyleBackColor = True
        '
        'FilePathLabelFormat
        '
        Me.FilePathLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilePathLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilePathLabelFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilePathLabelFormat.Location = New System.Drawing.Point(123, 95)
        Me.FilePathLabelFormat.Name = "RutaFichero"
        Me.FilePathLabelFormat.Size = New System.Drawing.Size(401, 23)
        Me.FilePathLabelFormat.TabIndex = 86
        Me.FilePathLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FilePathLabelFormat.Value = Nothing
        Me.FilePathLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(35, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 23)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Ruta Fichero"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalDateEditor
        '
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateEditor.Location = New System.Drawing.Point(424, 37)
        Me.FinalDateEditor.MaxLength = 10
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(100, 22)
        Me.FinalDateEditor.TabIndex = 68
        '
        'FechaInicial
        '
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(148, 37)
        Me.FechaInicial.MaxLength = 10
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(100, 22)
        Me.FechaInicial.TabIndex = 67
        '
        'SearchDate2Button
        '
        Me.SearchDate2Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate2Button.CausesValidation = False
        Me.SearchDate2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate2Button.Location = New System.Drawing.Point(530, 37)
        Me.SearchDate2Button.Name = "BuscarFecha2"
        Me.SearchDate2Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchDate2Button.TabIndex = 72
        Me.SearchDate2Button.TabStop = False
        Me.SearchDate2Button.Text = ". . ."
        Me.SearchDate2Button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(328, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDate1Button
        '
        Me.SearchDate1Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate1Button.CausesValidation = False
        Me.SearchDate1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate1Button.Location = New System.Drawing.Point(254, 37)
        Me.SearchDate1Button.Name = "BuscarFecha1"
        Me.SearchDate1Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchDate1Button.TabIndex = 70
        Me.SearchDate1Button.TabStop = False
        Me.SearchDate1Button.Text = ". . ."
        Me.SearchDate1Button.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HistoryButton
        '
        Me.HistoryButton.Appearance = Appearance1
        Me.HistoryButton.BackColor = System.Drawing.Color.Transparent
        Me.HistoryButton.ConHover = True
        Me.HistoryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HistoryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HistoryButton.Image = Nothing
        Me.HistoryButton.Location = New System.Drawing.Point(329, 17)
        Me.HistoryButton.Name = "Historico"
        Me.HistoryButton.PressedAppearance = Appearance1
        Me.HistoryButton.Size = New System.Drawing.Size(128, 33)
        Me.HistoryButton.TabIndex = 100
        Me.HistoryButton.Text = "Histórico"
        Me.HistoryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HistoryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(172, 17)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(128, 33)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(16, 17)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(128, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance4
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(481, 17)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = Appearance4
        Me.TransferButton.Size = New System.Drawing.Size(128, 33)
        Me.TransferButton.TabIndex = 96
        Me.TransferButton.Text = "Traspasar"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ContaplusRemittanceTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 247)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoContabilidadRemesasHosSage200"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO A CONTAPLUS REMESAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FinalDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FechaInicial As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SearchDate2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SearchDate1Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FilePathLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchPathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents HistoryButton As CapaUtil.TellaNoBotonSinFoco
    Private WithEvents Zclsf As CapaUtil.zClsFoco
End Class
