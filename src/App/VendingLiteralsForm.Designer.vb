Imports System.ComponentModel
Imports CapaRecursos.BotonNaranja
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VendingLiteralsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.LiteralsGrid = New CapaUtil.TellaNoGrid()
        Me.SearchLanguageButton = New CapaUtil.TellaNoBotonClick()
        Me.LanguageCodeBox = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkedLanguageLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.CopyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.LiteralsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.ImportButton)
        Me.PanelPie.Controls.Add(Me.CopyButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Controls.Add(Me.ClearScreenButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 587)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LiteralsGrid)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 656)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LiteralsGrid, 0)
        '
        'LiteralsGrid
        '
        Me.LiteralsGrid.ArribaAbajo = False
        Me.LiteralsGrid.AsignarLayoutEdicion = True
        Me.LiteralsGrid.AsignarLayoutLectura = False
        Me.LiteralsGrid.BloquearEdicion = False
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LiteralsGrid.DisplayLayout.Appearance = Appearance15
        Me.LiteralsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LiteralsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance16.ForeColor = System.Drawing.Color.Black
        Me.LiteralsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LiteralsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LiteralsGrid.DisplayLayout.Override.HeaderAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LiteralsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LiteralsGrid.DisplayLayout.Override.RowAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LiteralsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook5.Appearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook5.ThumbAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook5.TrackAppearance = Appearance24
        Me.LiteralsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.LiteralsGrid.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.LiteralsGrid.Location = New System.Drawing.Point(7, 67)
        Me.LiteralsGrid.Name = "UG"
        Me.LiteralsGrid.Size = New System.Drawing.Size(975, 515)
        Me.LiteralsGrid.TabIndex = 5
        '
        'SearchLanguageButton
        '
        Me.SearchLanguageButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchLanguageButton.CausesValidation = False
        Me.SearchLanguageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchLanguageButton.Location = New System.Drawing.Point(416, 18)
        Me.SearchLanguageButton.Name = "BuscarIdioma"
        Me.SearchLanguageButton.Size = New System.Drawing.Size(36, 21)
        Me.SearchLanguageButton.TabIndex = 411
        Me.SearchLanguageButton.TabStop = False
        Me.SearchLanguageButton.Text = "..."
        Me.SearchLanguageButton.UseVisualStyleBackColor = True
        '
        'LanguageCodeBox
        '
        Me.LanguageCodeBox.BackColor = System.Drawing.Color.LightGray
        Me.LanguageCodeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LanguageCodeBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageCodeBox.Location = New System.Drawing.Point(344, 18)
        Me.LanguageCodeBox.Name = "CodIdioma"
        Me.LanguageCodeBox.Size = New System.Drawing.Size(66, 21)
        Me.LanguageCodeBox.TabIndex = 412
        Me.LanguageCodeBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanguageCodeBox.Value = Nothing
        Me.LanguageCodeBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(228, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 399
        Me.Label4.Text = "Código Idioma"
        '
        'LinkedLanguageLabel
        '
        Me.LinkedLanguageLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLanguageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLanguageLabel.Cfg01_ControlEnlace = Nothing
        Me.LinkedLanguageLabel.cfg02_TablaLectura = Nothing
        Me.LinkedLanguageLabel.cfg03_ColumnaLectura = Nothing
        Me.LinkedLanguageLabel.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLanguageLabel.Location = New System.Drawing.Point(458, 18)
        Me.LinkedLanguageLabel.Name = "CAIdioma"
        Me.LinkedLanguageLabel.Size = New System.Drawing.Size(289, 21)
        Me.LinkedLanguageLabel.TabIndex = 396
        Me.LinkedLanguageLabel.UseMnemonic = False
        '
        'CopyButton
        '
        Me.CopyButton.Appearance = Appearance25
        Me.CopyButton.BackColor = System.Drawing.Color.Transparent
        Me.CopyButton.ConHover = True
        Me.CopyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CopyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CopyButton.Image = Nothing
        Me.CopyButton.Location = New System.Drawing.Point(552, 16)
        Me.CopyButton.Name = "btnCopiar"
        Me.CopyButton.PressedAppearance = Appearance25
        Me.CopyButton.Size = New System.Drawing.Size(123, 35)
        Me.CopyButton.TabIndex = 7
        Me.CopyButton.Text = "Copiar Literales"
        Me.CopyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CopyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance26
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Check
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(836, 16)
        Me.SaveButton.Name = "btnGrabar"
        Me.SaveButton.PressedAppearance = Appearance26
        Me.SaveButton.Size = New System.Drawing.Size(123, 35)
        Me.SaveButton.TabIndex = 6
        Me.SaveButton.Text = "Grabar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance27
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(153, 16)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance27
        Me.HelpButton.Size = New System.Drawing.Size(123, 35)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance28
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(24, 16)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance28
        Me.ExitButton.Size = New System.Drawing.Size(123, 35)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance29
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(681, 16)
        Me.ClearScreenButton.Name = "btnBorrarPantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance29
        Me.ClearScreenButton.Size = New System.Drawing.Size(123, 35)
        Me.ClearScreenButton.TabIndex = 3
        Me.ClearScreenButton.Text = "Borrar"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SearchLanguageButton)
        Me.Panel1.Controls.Add(Me.LinkedLanguageLabel)
        Me.Panel1.Controls.Add(Me.LanguageCodeBox)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(7, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(975, 57)
        Me.Panel1.TabIndex = 69
        '
        'ImportButton
        '
        Me.ImportButton.Appearance = Appearance30
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(311, 16)
        Me.ImportButton.Name = "Btn_Importar"
        Me.ImportButton.PressedAppearance = Appearance30
        Me.ImportButton.Size = New System.Drawing.Size(101, 35)
        Me.ImportButton.TabIndex = 8
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance31
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(418, 16)
        Me.ExportButton.Name = "Btn_Exportar"
        Me.ExportButton.PressedAppearance = Appearance31
        Me.ExportButton.Size = New System.Drawing.Size(101, 35)
        Me.ExportButton.TabIndex = 9
        Me.ExportButton.Text = "Exportar"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VendingLiteralsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 656)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraducVending"
        Me.ShowInTaskbar = False
        Me.Text = "TRADUCCIÓN LITERALES VENDING"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.LiteralsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label4 As Label
    Friend WithEvents LinkedLanguageLabel As TellaNoLabelAsociado
    Friend WithEvents HelpButton As TellaNoBotonSinFoco
    Friend WithEvents ExitButton As TellaNoBotonSinFoco
    Friend WithEvents ClearScreenButton As TellaNoBotonSinFoco
    Friend WithEvents SaveButton As TellaNoBotonSinFoco
    Friend WithEvents LiteralsGrid As TellaNoGrid
    Friend WithEvents SearchLanguageButton As TellaNoBotonClick
    Friend WithEvents LanguageCodeBox As TellaNoLabelFormat
    Friend WithEvents CopyButton As TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ExportButton As TellaNoBotonSinFoco
    Friend WithEvents ImportButton As TellaNoBotonSinFoco
End Class
