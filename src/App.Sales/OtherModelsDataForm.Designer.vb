<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OtherModelsDataForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Keyboard = New CapaUtil.zTecladoTactil
        Me.FieldsPanel = New System.Windows.Forms.Panel
        Me.SubFamilyLabelFormat = New CapaUtil.TellaNoLabelFormat
        Me.SearchSubFamilyButton = New CapaUtil.TellaNoBotonClick
        Me.SizeEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New System.Windows.Forms.Label
        Me.SubFamilyEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.FieldsPanel.SuspendLayout()
        CType(Me.SizeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubFamilyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 377)
        Me.PanelPie.Size = New System.Drawing.Size(678, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FieldsPanel)
        Me.PanelPpal.Controls.Add(Me.Keyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(678, 446)
        Me.PanelPpal.Controls.SetChildIndex(Me.Keyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FieldsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Keyboard
        '
        Me.Keyboard.BackColor = System.Drawing.SystemColors.Control
        Me.Keyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Keyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Keyboard.Location = New System.Drawing.Point(6, 133)
        Me.Keyboard.Name = "Teclado"
        Me.Keyboard.Size = New System.Drawing.Size(666, 240)
        Me.Keyboard.TabIndex = 21
        Me.Keyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.Keyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.Keyboard.zControlTexto = Nothing
        Me.Keyboard.zCursores = True
        Me.Keyboard.zEntradaTexto = False
        Me.Keyboard.zEnviarPulsacionToParentOwner = False
        Me.Keyboard.zPosicionFija = False
        Me.Keyboard.zTitulo = "Descripción Teclado"
        Me.Keyboard.zVisualizarTitulo = False
        '
        'FieldsPanel
        '
        Me.FieldsPanel.BackColor = System.Drawing.Color.White
        Me.FieldsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldsPanel.Controls.Add(Me.SubFamilyLabelFormat)
        Me.FieldsPanel.Controls.Add(Me.SearchSubFamilyButton)
        Me.FieldsPanel.Controls.Add(Me.SizeEditor)
        Me.FieldsPanel.Controls.Add(Me.Label3)
        Me.FieldsPanel.Controls.Add(Me.SubFamilyEditor)
        Me.FieldsPanel.Controls.Add(Me.Label2)
        Me.FieldsPanel.Location = New System.Drawing.Point(6, 7)
        Me.FieldsPanel.Name = "Panel1"
        Me.FieldsPanel.Size = New System.Drawing.Size(666, 119)
        Me.FieldsPanel.TabIndex = 22
        '
        'SubFamilyLabelFormat
        '
        Me.SubFamilyLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubFamilyLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubFamilyLabelFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubFamilyLabelFormat.Location = New System.Drawing.Point(311, 22)
        Me.SubFamilyLabelFormat.Name = "LblSubFam"
        Me.SubFamilyLabelFormat.Size = New System.Drawing.Size(337, 23)
        Me.SubFamilyLabelFormat.TabIndex = 82
        Me.SubFamilyLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubFamilyLabelFormat.Value = Nothing
        Me.SubFamilyLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchSubFamilyButton
        '
        Me.SearchSubFamilyButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchSubFamilyButton.CausesValidation = False
        Me.SearchSubFamilyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSubFamilyButton.Location = New System.Drawing.Point(243, 22)
        Me.SearchSubFamilyButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchSubFamilyButton.Name = "BuscarSubFam"
        Me.SearchSubFamilyButton.Size = New System.Drawing.Size(61, 23)
        Me.SearchSubFamilyButton.TabIndex = 69
        Me.SearchSubFamilyButton.TabStop = False
        Me.SearchSubFamilyButton.Text = ". . ."
        Me.SearchSubFamilyButton.UseVisualStyleBackColor = False
        '
        'SizeEditor
        '
        Me.SizeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeEditor.Location = New System.Drawing.Point(184, 62)
        Me.SizeEditor.MaxLength = 40
        Me.SizeEditor.Name = "Talla"
        Me.SizeEditor.Size = New System.Drawing.Size(110, 22)
        Me.SizeEditor.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(41, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Talla"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubFamilyEditor
        '
        Me.SubFamilyEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubFamilyEditor.Location = New System.Drawing.Point(184, 23)
        Me.SubFamilyEditor.MaxLength = 40
        Me.SubFamilyEditor.Name = "SubFamilia"
        Me.SubFamilyEditor.Size = New System.Drawing.Size(52, 22)
        Me.SubFamilyEditor.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "SubFamilia"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(80, 16)
        Me.CancelButton.Name = "FuncionCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(450, 16)
        Me.AcceptButton.Name = "FuncionAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'OtherModelsDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(678, 446)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormPedirDatosOtrosModelos"
        Me.ShowInTaskbar = False
        Me.Text = "PARÁMETROS DE BÚSQUEDA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.FieldsPanel.ResumeLayout(False)
        Me.FieldsPanel.PerformLayout()
        CType(Me.SizeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubFamilyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Keyboard As CapaUtil.zTecladoTactil
    Friend WithEvents FieldsPanel As System.Windows.Forms.Panel
    Friend WithEvents SubFamilyEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SizeEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchSubFamilyButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SubFamilyLabelFormat As CapaUtil.TellaNoLabelFormat
End Class
