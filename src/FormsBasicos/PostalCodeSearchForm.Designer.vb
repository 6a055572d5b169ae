<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PostalCodeSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'GroupBox1
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FolderPicker As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PrinterCombo As CapaUtil.TellaNoEditorCodigo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PostalCodeList As System.Windows.Forms.ListBox
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents PopulationLabel As CapaUtil.TellaNoLabelFormat

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PostalCodeList = New System.Windows.Forms.ListBox()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FolderPicker = New System.Windows.Forms.FolderBrowserDialog()
        Me.PrinterCombo = New CapaUtil.TellaNoEditorCodigo()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.PopulationLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PrinterCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 665)
        Me.PanelPie.Size = New System.Drawing.Size(617, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(617, 734)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PopulationLabel)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.SearchBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PostalCodeList)
        Me.GroupBox1.Controls.Add(Me.TouchKeyboard)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 642)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(316, 16)
        Me.Label4.TabIndex = 459
        Me.Label4.Text = "Introduzca Código Postal o Nombre de Población"
        '
        'SearchBox
        '
        Me.SearchBox.Location = New System.Drawing.Point(9, 64)
        Me.SearchBox.Name = "TextBoxBuscador"
        Me.SearchBox.Size = New System.Drawing.Size(565, 26)
        Me.SearchBox.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(439, 18)
        Me.Label3.TabIndex = 458
        Me.Label3.Text = "BUSCADOR DE CÓDIGOS POSTALES Y/O POBLACIONES"
        '
        'PostalCodeList
        '
        Me.PostalCodeList.FormattingEnabled = True
        Me.PostalCodeList.ItemHeight = 18
        Me.PostalCodeList.Location = New System.Drawing.Point(9, 122)
        Me.PostalCodeList.Name = "ListBoxCodigosPostales"
        Me.PostalCodeList.Size = New System.Drawing.Size(565, 220)
        Me.PostalCodeList.TabIndex = 1
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(6, 408)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(568, 227)
        Me.TouchKeyboard.TabIndex = 456
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 18)
        Me.Label1.TabIndex = 455
        Me.Label1.Text = "Lista de códigos postales"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 18)
        Me.Label2.TabIndex = 429
        Me.Label2.Text = "Población Seleccionada"
        '
        'AcceptButton
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(460, 16)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(133, 36)
        Me.AcceptButton.TabIndex = 2
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(8, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(601, 650)
        Me.Panel1.TabIndex = 452
        '
        'PrinterCombo
        '
        Me.PrinterCombo.Appearance = Appearance1
        Me.PrinterCombo.Cfg02_TablaSQL = "Impresoras"
        Me.PrinterCombo.Cfg03_ColumnasSQL = "Codigo,Nombre,Asignacion AS Nombre"
        Me.PrinterCombo.Cfg06_VerCombo = False
        Me.PrinterCombo.Cfg07_VerBuscador = True
        Me.PrinterCombo.Cfg08_VerLabelInfo = True
        Me.PrinterCombo.Cfg10_LabelTablaSQL = "Impresoras"
        Me.PrinterCombo.Cfg11_LabelColumnaBuscarSQL = "Codigo"
        Me.PrinterCombo.Cfg12_LabelColumnaMostrarSQL = "Nombre"
        Me.PrinterCombo.Cfg13_LabelColor = System.Drawing.Color.WhiteSmoke
        Me.PrinterCombo.Cfg14_LabelAncho = 400
        Me.PrinterCombo.Cfg15_BuscarColumnasSQL = "Codigo,Nombre,Asignacion AS Nombre"
        Me.PrinterCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrinterCombo.DisplayLayout.Appearance = Appearance2
        Me.PrinterCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PrinterCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.PrinterCombo.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PrinterCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.PrinterCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PrinterCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.PrinterCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.PrinterCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrinterCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.PrinterCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.PrinterCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.PrinterCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.PrinterCombo.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PrinterCombo.DisplayLayout.Override.CellAppearance = Appearance9
        Me.PrinterCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.PrinterCombo.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.PrinterCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PrinterCombo.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.PrinterCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.PrinterCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.PrinterCombo.DisplayLayout.Override.RowAppearance = Appearance12
        Me.PrinterCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PrinterCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.PrinterCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PrinterCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PrinterCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PrinterCombo.DisplayMember = ""
        Me.PrinterCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterCombo.Location = New System.Drawing.Point(116, 6)
        Me.PrinterCombo.Name = "ImpresoraCodigoTellaNoEditorCodigo"
        Me.PrinterCombo.Size = New System.Drawing.Size(473, 22)
        Me.PrinterCombo.TabIndex = 467
        Me.PrinterCombo.Text = "0"
        Me.PrinterCombo.ValueMember = ""
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(19, 16)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Size = New System.Drawing.Size(133, 36)
        Me.ExitButton.TabIndex = 3
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PopulationLabel
        '
        Me.PopulationLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.PopulationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PopulationLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationLabel.ForeColor = System.Drawing.Color.Black
        Me.PopulationLabel.Location = New System.Drawing.Point(9, 374)
        Me.PopulationLabel.Name = "LabelNombrePoblacion"
        Me.PopulationLabel.Size = New System.Drawing.Size(565, 26)
        Me.PopulationLabel.TabIndex = 460
        Me.PopulationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PopulationLabel.Value = Nothing
        Me.PopulationLabel.VerFechaLimite = New Date(0L)
        '
        'PostalCodeSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(617, 734)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormLicenciasSeleccionCodigoPostal"
        Me.ShowInTaskbar = False
        Me.Text = "Selección de Código Postal y Población"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PrinterCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
