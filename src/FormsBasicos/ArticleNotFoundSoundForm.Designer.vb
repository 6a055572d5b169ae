<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleNotFoundSoundForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Ejecutar_EnConfirmacionDePrecios = New CapaUtil.TellaNoEditorCheck()
        Me.SoundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSonidoArticuloInexistente = New CapaDatos.DsSonidoArticuloInexistente()
        Me.Intervalo = New CapaUtil.TellaNoEditorNumerico()
        Me.TestSoundButton = New CapaUtil.TellaNoBotonClick()
        Me.IntervalLabel = New System.Windows.Forms.Label()
        Me.RepeticionesLabel = New System.Windows.Forms.Label()
        Me.Repeticiones = New CapaUtil.TellaNoEditorNumerico()
        Me.TerminalCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.TerminalDescriptionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.TerminalTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SoundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSonidoArticuloInexistente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Intervalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Repeticiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TerminalTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TerminalTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(632, 440)
        Me.PanelPpal.Controls.SetChildIndex(Me.TerminalTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.TerminalTextEditor)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(603, 356)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Ejecutar_EnConfirmacionDePrecios)
        Me.GroupBox1.Controls.Add(Me.Intervalo)
        Me.GroupBox1.Controls.Add(Me.TestSoundButton)
        Me.GroupBox1.Controls.Add(Me.IntervalLabel)
        Me.GroupBox1.Controls.Add(Me.RepeticionesLabel)
        Me.GroupBox1.Controls.Add(Me.Repeticiones)
        Me.GroupBox1.Controls.Add(Me.TerminalCodeLabel)
        Me.GroupBox1.Controls.Add(Me.TerminalDescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.TerminalLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(565, 319)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Ejecutar_EnConfirmacionDePrecios
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Ejecutar_EnConfirmacionDePrecios.Appearance = Appearance1
        Me.Ejecutar_EnConfirmacionDePrecios.BackColor = System.Drawing.Color.Transparent
        Me.Ejecutar_EnConfirmacionDePrecios.BitAsociado = 0
        Me.Ejecutar_EnConfirmacionDePrecios.BloquearEdicion = False
        Me.Ejecutar_EnConfirmacionDePrecios.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ejecutar_EnConfirmacionDePrecios.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SoundBindingSource, "Ejecutar_EnConfirmacionDePrecios", True))
        Me.Ejecutar_EnConfirmacionDePrecios.Location = New System.Drawing.Point(47, 214)
        Me.Ejecutar_EnConfirmacionDePrecios.Name = "Ejecutar_EnConfirmacionDePrecios"
        Me.Ejecutar_EnConfirmacionDePrecios.Size = New System.Drawing.Size(338, 20)
        Me.Ejecutar_EnConfirmacionDePrecios.TabIndex = 406
        Me.Ejecutar_EnConfirmacionDePrecios.Text = "Ejecutar sonido en la confirmación de precios"
        '
        'SoundBindingSource
        '
        Me.SoundBindingSource.DataMember = "Sonido_Articulo_Inexistente"
        Me.SoundBindingSource.DataSource = Me.DsSonidoArticuloInexistente
        '
        'DsSonidoArticuloInexistente
        '
        Me.DsSonidoArticuloInexistente.DataSetName = "DsSonidoArticuloInexistente"
        Me.DsSonidoArticuloInexistente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Intervalo
        '
        Me.Intervalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SoundBindingSource, "Intervalo", True))
        Me.Intervalo.Location = New System.Drawing.Point(235, 172)
        Me.Intervalo.Name = "Intervalo"
        Me.Intervalo.Size = New System.Drawing.Size(44, 22)
        Me.Intervalo.TabIndex = 405
        Me.Intervalo.Value = Nothing
        '
        'TestSoundButton
        '
        Me.TestSoundButton.CausesValidation = False
        Me.TestSoundButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestSoundButton.Image = My.Resources.Resources.yrb
        Me.TestSoundButton.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TestSoundButton.Location = New System.Drawing.Point(235, 258)
        Me.TestSoundButton.Name = "BtnProbarSonido"
        Me.TestSoundButton.Size = New System.Drawing.Size(100, 41)
        Me.TestSoundButton.TabIndex = 404
        Me.TestSoundButton.TabStop = False
        Me.TestSoundButton.UseVisualStyleBackColor = True
        '
        'IntervalLabel
        '
        Me.IntervalLabel.AutoSize = True
        Me.IntervalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalLabel.Location = New System.Drawing.Point(44, 175)
        Me.IntervalLabel.Name = "IntervaloLabel"
        Me.IntervalLabel.Size = New System.Drawing.Size(185, 15)
        Me.IntervalLabel.TabIndex = 92
        Me.IntervalLabel.Text = "Centésimas entre Repeticiones"
        '
        'RepeticionesLabel
        '
        Me.RepeticionesLabel.AutoSize = True
        Me.RepeticionesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeticionesLabel.Location = New System.Drawing.Point(44, 121)
        Me.RepeticionesLabel.Name = "RepeticionesLabel"
        Me.RepeticionesLabel.Size = New System.Drawing.Size(146, 15)
        Me.RepeticionesLabel.TabIndex = 91
        Me.RepeticionesLabel.Text = "Número de Repeticiones"
        '
        'Repeticiones
        '
        Me.Repeticiones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SoundBindingSource, "Repeticiones", True))
        Me.Repeticiones.Location = New System.Drawing.Point(235, 118)
        Me.Repeticiones.Name = "Repeticiones"
        Me.Repeticiones.Size = New System.Drawing.Size(44, 22)
        Me.Repeticiones.TabIndex = 92
        Me.Repeticiones.Value = Nothing
        '
        'TerminalCodeLabel
        '
        Me.TerminalCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalCodeLabel.cfg02_TablaLectura = Nothing
        Me.TerminalCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalCodeLabel.Location = New System.Drawing.Point(141, 52)
        Me.TerminalCodeLabel.Name = "LblCodTerminal"
        Me.TerminalCodeLabel.Size = New System.Drawing.Size(66, 21)
        Me.TerminalCodeLabel.TabIndex = 90
        Me.TerminalCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TerminalCodeLabel.UseMnemonic = False
        '
        'TerminalDescriptionLabel
        '
        Me.TerminalDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.TerminalDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalDescriptionLabel.Location = New System.Drawing.Point(213, 52)
        Me.TerminalDescriptionLabel.Name = "LblDescTerminal"
        Me.TerminalDescriptionLabel.Size = New System.Drawing.Size(312, 21)
        Me.TerminalDescriptionLabel.TabIndex = 89
        Me.TerminalDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalDescriptionLabel.UseMnemonic = False
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(44, 55)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Terminal"
        '
        'TerminalTextEditor
        '
        Me.TerminalTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SoundBindingSource, "Terminal", True))
        Me.TerminalTextEditor.Location = New System.Drawing.Point(-40, 72)
        Me.TerminalTextEditor.Name = "TerminalTellaNoEditorTexto"
        Me.TerminalTextEditor.Size = New System.Drawing.Size(100, 22)
        Me.TerminalTextEditor.TabIndex = 91
        Me.TerminalTextEditor.Visible = False
        '
        'TerminalTabControl
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.TerminalTabControl.ActiveTabAppearance = Appearance2
        Me.TerminalTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalTabControl.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalTabControl.ClientAreaAppearance = Appearance4
        Me.TerminalTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TerminalTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TerminalTabControl.Location = New System.Drawing.Point(13, 45)
        Me.TerminalTabControl.Name = "UltraTabControl1"
        Me.TerminalTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TerminalTabControl.Size = New System.Drawing.Size(607, 382)
        Me.TerminalTabControl.TabIndex = 33
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TerminalTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TerminalTabControl.TabStop = False
        Me.TerminalTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(603, 356)
        '
        'FormSonidoArticuloInexistente
        '
        Me.ClientSize = New System.Drawing.Size(632, 440)
        Me.Name = "FormSonidoArticuloInexistente"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SoundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSonidoArticuloInexistente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Intervalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Repeticiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TerminalTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TerminalTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalCodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TerminalDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SoundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSonidoArticuloInexistente As CapaDatos.DsSonidoArticuloInexistente
    Friend WithEvents Repeticiones As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IntervalLabel As System.Windows.Forms.Label
    Friend WithEvents RepeticionesLabel As System.Windows.Forms.Label
    Friend WithEvents TestSoundButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Intervalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ejecutar_EnConfirmacionDePrecios As CapaUtil.TellaNoEditorCheck

End Class
