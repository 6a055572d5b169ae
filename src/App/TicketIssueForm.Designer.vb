<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TicketIssueForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha9 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha10 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InitialTerminalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalTerminalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.IssueTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FinalNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DocumentTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.ReissueGroupBox = New System.Windows.Forms.GroupBox()
        Me.GenerateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IssueTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReissueGroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.GenerateButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 243)
        Me.PanelPie.Size = New System.Drawing.Size(924, 82)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelPpal.Size = New System.Drawing.Size(924, 325)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'InitialDateEditor
        '
        Appearance84.BackColor = System.Drawing.Color.White
        Appearance84.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance84
        Me.InitialDateEditor.DataFilter = ZFiltroGridFecha9
        Me.InitialDateEditor.Location = New System.Drawing.Point(138, 119)
        Me.InitialDateEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.InitialDateEditor.Name = "FechaInicialTellaNoEditorFecha"
        Me.InitialDateEditor.Size = New System.Drawing.Size(146, 22)
        Me.InitialDateEditor.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 135)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Terminal Inicial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(9, 123)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Fecha Inicial"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(12, 175)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Terminal Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(315, 123)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Fecha Final"
        '
        'InitialTerminalEditor
        '
        Me.InitialTerminalEditor.Location = New System.Drawing.Point(130, 131)
        Me.InitialTerminalEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.InitialTerminalEditor.Name = "TerminalInicialTellaNoEditorNumerico"
        Me.InitialTerminalEditor.Size = New System.Drawing.Size(150, 22)
        Me.InitialTerminalEditor.TabIndex = 7
        Me.InitialTerminalEditor.Value = Nothing
        '
        'FinalTerminalEditor
        '
        Me.FinalTerminalEditor.Location = New System.Drawing.Point(130, 171)
        Me.FinalTerminalEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.FinalTerminalEditor.Name = "TerminalFinalTellaNoEditorNumerico"
        Me.FinalTerminalEditor.Size = New System.Drawing.Size(150, 22)
        Me.FinalTerminalEditor.TabIndex = 8
        Me.FinalTerminalEditor.Value = Nothing
        '
        'IssueTypeOption
        '
        Appearance59.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance59.FontData.BoldAsString = "True"
        Appearance59.FontData.SizeInPoints = 9.0!
        Me.IssueTypeOption.Appearance = Appearance59
        Me.IssueTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.IssueTypeOption.BloquearEdicion = False
        Me.IssueTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.IssueTypeOption.CheckedIndex = 0
        Me.IssueTypeOption.ItemAppearance = Appearance70
        ValueListItem13.DataValue = CType(0S, Short)
        ValueListItem13.DisplayText = "Documentos Pendientes de Emisión"
        ValueListItem14.DataValue = CType(1S, Short)
        ValueListItem14.DisplayText = "Documentos ya Emitidos"
        Me.IssueTypeOption.Items.Add(ValueListItem13)
        Me.IssueTypeOption.Items.Add(ValueListItem14)
        Me.IssueTypeOption.ItemSpacingVertical = 7
        Me.IssueTypeOption.Location = New System.Drawing.Point(12, 35)
        Me.IssueTypeOption.Margin = New System.Windows.Forms.Padding(4)
        Me.IssueTypeOption.Name = "TipoEmisionTellaNoEditorOption"
        Me.IssueTypeOption.Size = New System.Drawing.Size(290, 55)
        Me.IssueTypeOption.TabIndex = 9
        Me.IssueTypeOption.Text = "Documentos Pendientes de Emisión"
        '
        'FinalDateEditor
        '
        Appearance86.BackColor = System.Drawing.Color.White
        Appearance86.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance86
        Me.FinalDateEditor.DataFilter = ZFiltroGridFecha10
        Me.FinalDateEditor.Location = New System.Drawing.Point(432, 119)
        Me.FinalDateEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.FinalDateEditor.Name = "FechaFinalTellaNoEditorFecha"
        Me.FinalDateEditor.Size = New System.Drawing.Size(146, 22)
        Me.FinalDateEditor.TabIndex = 10
        '
        'FinalNumberEditor
        '
        Me.FinalNumberEditor.Location = New System.Drawing.Point(432, 159)
        Me.FinalNumberEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.FinalNumberEditor.Name = "NumeroFinalTellaNoEditorNumerico"
        Me.FinalNumberEditor.Size = New System.Drawing.Size(146, 22)
        Me.FinalNumberEditor.TabIndex = 14
        Me.FinalNumberEditor.Value = Nothing
        '
        'InitialNumberEditor
        '
        Me.InitialNumberEditor.Location = New System.Drawing.Point(138, 159)
        Me.InitialNumberEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.InitialNumberEditor.Name = "NumeroInicialTellaNoEditorNumerico"
        Me.InitialNumberEditor.Size = New System.Drawing.Size(146, 22)
        Me.InitialNumberEditor.TabIndex = 13
        Me.InitialNumberEditor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(315, 163)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 15)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Número Final"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(9, 163)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Número Inicial"
        '
        'DocumentTypeOption
        '
        Appearance87.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DocumentTypeOption.Appearance = Appearance87
        Me.DocumentTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.DocumentTypeOption.BloquearEdicion = False
        Me.DocumentTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DocumentTypeOption.CheckedIndex = 0
        Me.DocumentTypeOption.ItemAppearance = Appearance93
        ValueListItem19.DataValue = CType(0S, Short)
        ValueListItem19.DisplayText = "Todos los documentos"
        ValueListItem20.DataValue = CType(1S, Short)
        ValueListItem20.DisplayText = "Ticket de Barra"
        ValueListItem21.DataValue = CType(6S, Short)
        ValueListItem21.DisplayText = "Ticket de Mesa"
        Me.DocumentTypeOption.Items.Add(ValueListItem19)
        Me.DocumentTypeOption.Items.Add(ValueListItem20)
        Me.DocumentTypeOption.Items.Add(ValueListItem21)
        Me.DocumentTypeOption.ItemSpacingVertical = 3
        Me.DocumentTypeOption.Location = New System.Drawing.Point(206, 26)
        Me.DocumentTypeOption.Margin = New System.Windows.Forms.Padding(4)
        Me.DocumentTypeOption.Name = "TipoDocumentoTellaNoEditorOption"
        Me.DocumentTypeOption.Size = New System.Drawing.Size(194, 79)
        Me.DocumentTypeOption.TabIndex = 15
        Me.DocumentTypeOption.Text = "Todos los documentos"
        '
        'ReissueGroupBox
        '
        Me.ReissueGroupBox.Controls.Add(Me.Label2)
        Me.ReissueGroupBox.Controls.Add(Me.DocumentTypeOption)
        Me.ReissueGroupBox.Controls.Add(Me.InitialDateEditor)
        Me.ReissueGroupBox.Controls.Add(Me.FinalNumberEditor)
        Me.ReissueGroupBox.Controls.Add(Me.Label4)
        Me.ReissueGroupBox.Controls.Add(Me.InitialNumberEditor)
        Me.ReissueGroupBox.Controls.Add(Me.FinalDateEditor)
        Me.ReissueGroupBox.Controls.Add(Me.Label5)
        Me.ReissueGroupBox.Controls.Add(Me.Label6)
        Me.ReissueGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReissueGroupBox.Location = New System.Drawing.Point(310, 9)
        Me.ReissueGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ReissueGroupBox.Name = "GroupBoxReemision"
        Me.ReissueGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.ReissueGroupBox.Size = New System.Drawing.Size(591, 210)
        Me.ReissueGroupBox.TabIndex = 16
        Me.ReissueGroupBox.TabStop = False
        Me.ReissueGroupBox.Text = "Parámetros de Reemisión"
        '
        'GenerateButton
        '
        Me.GenerateButton.Appearance = Appearance95
        Me.GenerateButton.BackColor = System.Drawing.Color.Transparent
        Me.GenerateButton.CausesValidation = False
        Me.GenerateButton.ConHover = True
        Me.GenerateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GenerateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenerateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.GenerateButton.Image = Nothing
        Me.GenerateButton.Location = New System.Drawing.Point(669, 18)
        Me.GenerateButton.Margin = New System.Windows.Forms.Padding(4)
        Me.GenerateButton.Name = "ButtonGenerar"
        Me.GenerateButton.PressedAppearance = Appearance95
        Me.GenerateButton.Size = New System.Drawing.Size(158, 45)
        Me.GenerateButton.TabIndex = 17
        Me.GenerateButton.TabStop = False
        Me.GenerateButton.Text = "Generar"
        Me.GenerateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GenerateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance64
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.CausesValidation = False
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(95, 18)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ExitButton.Name = "ButtonSalir"
        Me.ExitButton.PressedAppearance = Appearance64
        Me.ExitButton.Size = New System.Drawing.Size(158, 45)
        Me.ExitButton.TabIndex = 18
        Me.ExitButton.TabStop = False
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance85
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.CausesValidation = False
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(382, 18)
        Me.HelpButton.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance85
        Me.HelpButton.Size = New System.Drawing.Size(158, 45)
        Me.HelpButton.TabIndex = 19
        Me.HelpButton.TabStop = False
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.IssueTypeOption)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ReissueGroupBox)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.InitialTerminalEditor)
        Me.Panel1.Controls.Add(Me.FinalTerminalEditor)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(910, 228)
        Me.Panel1.TabIndex = 17
        '
        'TicketIssueForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 325)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(9, 10, 9, 10)
        Me.Name = "FormBavelGenerarTickets"
        Me.Text = "Emisión de tickets"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IssueTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReissueGroupBox.ResumeLayout(False)
        Me.ReissueGroupBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IssueTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FinalNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DocumentTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ReissueGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GenerateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
