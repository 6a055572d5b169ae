<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerSearchForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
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
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Keyboard = New CapaUtil.zTecladoTactil()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.SearchLabel = New System.Windows.Forms.Label()
        Me.FixedTextLabel = New System.Windows.Forms.Label()
        Me.FixButton = New CapaUtil.TellaNoBotonClick()
        Me.ActionPanel = New System.Windows.Forms.Panel()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ModifyClientButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NewClientButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ResultsGrid = New CapaUtil.TellaNoGrid()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.LeftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RightButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.ActionPanel.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.RightButton)
        Me.PanelPpal.Controls.Add(Me.LeftButton)
        Me.PanelPpal.Controls.Add(Me.ValueLabel)
        Me.PanelPpal.Controls.Add(Me.ActionPanel)
        Me.PanelPpal.Controls.Add(Me.FixButton)
        Me.PanelPpal.Controls.Add(Me.FixedTextLabel)
        Me.PanelPpal.Controls.Add(Me.Keyboard)
        Me.PanelPpal.Controls.Add(Me.SearchTextBox)
        Me.PanelPpal.Controls.Add(Me.SearchLabel)
        Me.PanelPpal.Controls.Add(Me.DownButton)
        Me.PanelPpal.Controls.Add(Me.UpButton)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 732)
        '
        'DownButton
        '
        Me.DownButton.Appearance = Appearance1
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(962, 396)
        Me.DownButton.Name = "Bajar"
        Me.DownButton.PressedAppearance = Appearance1
        Me.DownButton.Size = New System.Drawing.Size(45, 41)
        Me.DownButton.TabIndex = 74
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'UpButton
        '
        Me.UpButton.Appearance = Appearance2
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(962, 6)
        Me.UpButton.Name = "Subir"
        Me.UpButton.PressedAppearance = Appearance2
        Me.UpButton.Size = New System.Drawing.Size(45, 41)
        Me.UpButton.TabIndex = 73
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'Keyboard
        '
        Me.Keyboard.BackColor = System.Drawing.SystemColors.Control
        Me.Keyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Keyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Keyboard.Location = New System.Drawing.Point(5, 506)
        Me.Keyboard.Name = "Teclado"
        Me.Keyboard.Size = New System.Drawing.Size(701, 223)
        Me.Keyboard.TabIndex = 77
        Me.Keyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.Keyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.Keyboard.zControlTexto = Me.SearchTextBox
        Me.Keyboard.zCursores = True
        Me.Keyboard.zEntradaTexto = False
        Me.Keyboard.zEnviarPulsacionToParentOwner = False
        Me.Keyboard.zPosicionFija = False
        Me.Keyboard.zTitulo = "Descripción Teclado"
        Me.Keyboard.zVisualizarTitulo = False
        '
        'SearchTextBox
        '
        Me.SearchTextBox.BackColor = System.Drawing.Color.Black
        Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.ForeColor = System.Drawing.Color.White
        Me.SearchTextBox.Location = New System.Drawing.Point(190, 440)
        Me.SearchTextBox.Multiline = True
        Me.SearchTextBox.Name = "Texto"
        Me.SearchTextBox.Size = New System.Drawing.Size(513, 30)
        Me.SearchTextBox.TabIndex = 76
        '
        'SearchLabel
        '
        Me.SearchLabel.BackColor = System.Drawing.Color.DarkRed
        Me.SearchLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchLabel.ForeColor = System.Drawing.Color.White
        Me.SearchLabel.Location = New System.Drawing.Point(4, 440)
        Me.SearchLabel.Name = "Label2"
        Me.SearchLabel.Size = New System.Drawing.Size(182, 30)
        Me.SearchLabel.TabIndex = 75
        Me.SearchLabel.Text = "TEXTO A BUSCAR"
        Me.SearchLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FixedTextLabel
        '
        Me.FixedTextLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FixedTextLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FixedTextLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedTextLabel.Location = New System.Drawing.Point(383, 476)
        Me.FixedTextLabel.Name = "TextoFijo"
        Me.FixedTextLabel.Size = New System.Drawing.Size(320, 25)
        Me.FixedTextLabel.TabIndex = 78
        Me.FixedTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FixButton
        '
        Me.FixButton.CausesValidation = False
        Me.FixButton.Location = New System.Drawing.Point(4, 476)
        Me.FixButton.Name = "Fijar"
        Me.FixButton.Size = New System.Drawing.Size(182, 25)
        Me.FixButton.TabIndex = 79
        Me.FixButton.TabStop = False
        Me.FixButton.Tag = "0"
        Me.FixButton.Text = "Fijar Búsqueda"
        Me.FixButton.UseVisualStyleBackColor = True
        '
        'ActionPanel
        '
        Me.ActionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ActionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionPanel.Controls.Add(Me.HelpButton)
        Me.ActionPanel.Controls.Add(Me.ModifyClientButton)
        Me.ActionPanel.Controls.Add(Me.CancelButton)
        Me.ActionPanel.Controls.Add(Me.NewClientButton)
        Me.ActionPanel.Controls.Add(Me.AcceptButton)
        Me.ActionPanel.Location = New System.Drawing.Point(709, 488)
        Me.ActionPanel.Name = "Panel1"
        Me.ActionPanel.Size = New System.Drawing.Size(298, 239)
        Me.ActionPanel.TabIndex = 80
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(54, 145)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(185, 37)
        Me.HelpButton.TabIndex = 84
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ModifyClientButton
        '
        Me.ModifyClientButton.Appearance = Appearance4
        Me.ModifyClientButton.BackColor = System.Drawing.Color.Transparent
        Me.ModifyClientButton.ConHover = True
        Me.ModifyClientButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ModifyClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyClientButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ModifyClientButton.Image = Nothing
        Me.ModifyClientButton.Location = New System.Drawing.Point(54, 101)
        Me.ModifyClientButton.Name = "ModifCliente"
        Me.ModifyClientButton.PressedAppearance = Appearance4
        Me.ModifyClientButton.Size = New System.Drawing.Size(185, 37)
        Me.ModifyClientButton.TabIndex = 83
        Me.ModifyClientButton.Text = "Modif. Datos Cliente"
        Me.ModifyClientButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModifyClientButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance5
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(54, 189)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance5
        Me.CancelButton.Size = New System.Drawing.Size(185, 37)
        Me.CancelButton.TabIndex = 82
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'NewClientButton
        '
        Me.NewClientButton.Appearance = Appearance6
        Me.NewClientButton.BackColor = System.Drawing.Color.Transparent
        Me.NewClientButton.ConHover = True
        Me.NewClientButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NewClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewClientButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.NewClientButton.Image = Nothing
        Me.NewClientButton.Location = New System.Drawing.Point(54, 57)
        Me.NewClientButton.Name = "ClienteNuevo"
        Me.NewClientButton.PressedAppearance = Appearance6
        Me.NewClientButton.Size = New System.Drawing.Size(185, 37)
        Me.NewClientButton.TabIndex = 81
        Me.NewClientButton.Text = "Nuevo Cliente"
        Me.NewClientButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NewClientButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(54, 13)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance7
        Me.AcceptButton.Size = New System.Drawing.Size(185, 37)
        Me.AcceptButton.TabIndex = 80
        Me.AcceptButton.Text = "Seleccionar Cliente"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ResultsGrid
        '
        Me.ResultsGrid.ArribaAbajo = False
        Me.ResultsGrid.AsignarLayoutEdicion = False
        Me.ResultsGrid.AsignarLayoutLectura = False
        Me.ResultsGrid.BloquearEdicion = False
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ResultsGrid.DisplayLayout.Override.FixedHeaderAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ResultsGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.ResultsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.White
        Me.ResultsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Me.ResultsGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Me.ResultsGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.Location = New System.Drawing.Point(2, 2)
        Me.ResultsGrid.Name = "Grid"
        Me.ResultsGrid.Size = New System.Drawing.Size(945, 423)
        Me.ResultsGrid.TabIndex = 81
        '
        'ValueLabel
        '
        Me.ValueLabel.BackColor = System.Drawing.Color.White
        Me.ValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(192, 476)
        Me.ValueLabel.Name = "Label1"
        Me.ValueLabel.Size = New System.Drawing.Size(185, 25)
        Me.ValueLabel.TabIndex = 82
        Me.ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LeftButton
        '
        Me.LeftButton.Appearance = Appearance12
        Me.LeftButton.BackColor = System.Drawing.Color.Transparent
        Me.LeftButton.ConHover = True
        Me.LeftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LeftButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.LeftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Izquierda
        Me.LeftButton.Image = Nothing
        Me.LeftButton.Location = New System.Drawing.Point(709, 441)
        Me.LeftButton.Name = "Izquierda"
        Me.LeftButton.PressedAppearance = Appearance12
        Me.LeftButton.Size = New System.Drawing.Size(45, 41)
        Me.LeftButton.TabIndex = 83
        Me.LeftButton.Text = Nothing
        Me.LeftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LeftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'RightButton
        '
        Me.RightButton.Appearance = Appearance13
        Me.RightButton.BackColor = System.Drawing.Color.Transparent
        Me.RightButton.ConHover = True
        Me.RightButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RightButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Derecha
        Me.RightButton.Image = Nothing
        Me.RightButton.Location = New System.Drawing.Point(907, 441)
        Me.RightButton.Name = "Derecha"
        Me.RightButton.PressedAppearance = Appearance13
        Me.RightButton.Size = New System.Drawing.Size(45, 41)
        Me.RightButton.TabIndex = 84
        Me.RightButton.Text = Nothing
        Me.RightButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RightButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.ResultsGrid)
        Me.GridPanel.Location = New System.Drawing.Point(4, 6)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(952, 430)
        Me.GridPanel.TabIndex = 85
        '
        'FormBusquedaClientesSDO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(1012, 732)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormBusquedaClientesSDO"
        Me.ShowInTaskbar = False
        Me.Text = "BÚSQUEDA CLIENTES"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ActionPanel.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Keyboard As CapaUtil.zTecladoTactil
    Friend WithEvents SearchTextBox As TextBox
    Friend WithEvents SearchLabel As Label
    Friend WithEvents FixedTextLabel As Label
    Friend WithEvents ActionPanel As Panel
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NewClientButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ResultsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ValueLabel As Label
    Friend WithEvents ModifyClientButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LeftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RightButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As Panel
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixButton As CapaUtil.TellaNoBotonClick
End Class
