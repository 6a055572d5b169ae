<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LotesAutomaticosForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Do not delete or move it.
    Private components As System.ComponentModel.IContainer

    '  NOTE: The following procedure is required by the Form Designer
    '  It can be modified using the Form Designer.  
    '  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lotes_Lineas", -1)
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Caducidad")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Consumo_Pref")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Consumo_Pref")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Envasado")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Produccion")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lugar_despiece")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta1")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta2")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta3")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta4")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta5")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta6")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta7")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta8")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta9")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta10")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta_Extensa")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Fichero_Anexo")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Desactivacion")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProfileValueLabel = New System.Windows.Forms.Label()
        Me.ProfileSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.ProfileNameLabel = New System.Windows.Forms.Label()
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.LotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LotesDataSet = New CapaDatos_Stocks.DsLotes()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LoteTextBox = New System.Windows.Forms.TextBox()
        Me.ActivateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeactivateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ActivateButton)
        Me.PanelPie.Controls.Add(Me.DeactivateButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 428)
        Me.PanelPie.Size = New System.Drawing.Size(868, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(868, 497)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Perfil"
        '
        'ProfileValueLabel
        '
        Me.ProfileValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileValueLabel.Location = New System.Drawing.Point(73, 14)
        Me.ProfileValueLabel.Name = "lblPerfil"
        Me.ProfileValueLabel.Size = New System.Drawing.Size(77, 21)
        Me.ProfileValueLabel.TabIndex = 97
        Me.ProfileValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProfileSearchButton
        '
        Me.ProfileSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ProfileSearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ProfileSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileSearchButton.Image = Nothing
        Me.ProfileSearchButton.Location = New System.Drawing.Point(156, 14)
        Me.ProfileSearchButton.Name = "cmdBuscar"
        Me.ProfileSearchButton.Size = New System.Drawing.Size(28, 21)
        Me.ProfileSearchButton.TabIndex = 3
        Me.ProfileSearchButton.Text = "..."
        Me.ProfileSearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProfileSearchButton.UseVisualStyleBackColor = True
        '
        'ProfileNameLabel
        '
        Me.ProfileNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileNameLabel.Location = New System.Drawing.Point(190, 14)
        Me.ProfileNameLabel.Name = "lblNomPerfil"
        Me.ProfileNameLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ProfileNameLabel.Size = New System.Drawing.Size(362, 21)
        Me.ProfileNameLabel.TabIndex = 98
        Me.ProfileNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.LotesBindingSource
        appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = appearance16
        UltraGridColumn80.Header.VisiblePosition = 0
        UltraGridColumn81.Header.VisiblePosition = 1
        UltraGridColumn82.Header.VisiblePosition = 2
        UltraGridColumn83.Header.VisiblePosition = 3
        UltraGridColumn84.Header.VisiblePosition = 4
        UltraGridColumn85.Header.VisiblePosition = 5
        UltraGridColumn86.Header.VisiblePosition = 6
        UltraGridColumn87.Header.VisiblePosition = 7
        UltraGridColumn88.Header.VisiblePosition = 8
        UltraGridColumn89.Header.VisiblePosition = 9
        UltraGridColumn90.Header.VisiblePosition = 10
        UltraGridColumn91.Header.VisiblePosition = 11
        UltraGridColumn92.Header.VisiblePosition = 12
        UltraGridColumn93.Header.VisiblePosition = 13
        UltraGridColumn94.Header.VisiblePosition = 14
        UltraGridColumn95.Header.VisiblePosition = 15
        UltraGridColumn96.Header.VisiblePosition = 16
        UltraGridColumn97.Header.VisiblePosition = 17
        UltraGridColumn98.Header.VisiblePosition = 18
        UltraGridColumn99.Header.VisiblePosition = 19
        UltraGridColumn100.Header.VisiblePosition = 20
        UltraGridColumn101.Header.VisiblePosition = 21
        UltraGridColumn102.Header.VisiblePosition = 22
        UltraGridColumn103.Header.VisiblePosition = 23
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance1
        Appearance10.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance10
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance5
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UG.Location = New System.Drawing.Point(10, 90)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(836, 318)
        Me.UG.TabIndex = 398
        '
        'LotesBindingSource
        '
        Me.LotesBindingSource.DataMember = "Lotes_Lineas"
        Me.LotesBindingSource.DataSource = Me.LotesDataSet
        '
        'LotesDataSet
        '
        Me.LotesDataSet.DataSetName = "DsLotes"
        Me.LotesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 15)
        Me.Label3.TabIndex = 399
        Me.Label3.Text = "Lote"
        '
        'LoteTextBox
        '
        Me.LoteTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoteTextBox.Location = New System.Drawing.Point(73, 51)
        Me.LoteTextBox.MaxLength = 20
        Me.LoteTextBox.Name = "txtLote"
        Me.LoteTextBox.Size = New System.Drawing.Size(190, 21)
        Me.LoteTextBox.TabIndex = 400
        '
        'ActivateButton
        '
        Me.ActivateButton.Appearance = Appearance2
        Me.ActivateButton.BackColor = System.Drawing.Color.Transparent
        Me.ActivateButton.ConHover = True
        Me.ActivateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ActivateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ActivateButton.Image = Nothing
        Me.ActivateButton.Location = New System.Drawing.Point(684, 14)
        Me.ActivateButton.Name = "btnActivar"
        Me.ActivateButton.PressedAppearance = Appearance2
        Me.ActivateButton.Size = New System.Drawing.Size(160, 39)
        Me.ActivateButton.TabIndex = 5
        Me.ActivateButton.Text = "ACTIVAR"
        Me.ActivateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActivateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'DeactivateButton
        '
        Me.DeactivateButton.Appearance = Appearance7
        Me.DeactivateButton.BackColor = System.Drawing.Color.Transparent
        Me.DeactivateButton.ConHover = True
        Me.DeactivateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeactivateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeactivateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeactivateButton.Image = Nothing
        Me.DeactivateButton.Location = New System.Drawing.Point(354, 14)
        Me.DeactivateButton.Name = "btnDesactivar"
        Me.DeactivateButton.PressedAppearance = Appearance7
        Me.DeactivateButton.Size = New System.Drawing.Size(160, 39)
        Me.DeactivateButton.TabIndex = 4
        Me.DeactivateButton.Text = "DESACTIVAR"
        Me.DeactivateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeactivateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance3
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(30, 14)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance3
        Me.CancelButton.Size = New System.Drawing.Size(160, 39)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ProfileValueLabel)
        Me.Panel1.Controls.Add(Me.LoteTextBox)
        Me.Panel1.Controls.Add(Me.ProfileSearchButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ProfileNameLabel)
        Me.Panel1.Controls.Add(Me.UG)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(855, 416)
        Me.Panel1.TabIndex = 401
        '
        'LotesAutomaticosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 497)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLotesAutomaticos"
        Me.Text = "DEFINICIÓN DE LOTES AUTOMÁTICOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents ProfileValueLabel As Label
    Friend WithEvents ProfileSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ProfileNameLabel As Label
    Friend WithEvents LotesDataSet As CapaDatos_Stocks.DsLotes
    Friend WithEvents LotesBindingSource As BindingSource
    Friend WithEvents Label3 As Label
    Friend WithEvents LoteTextBox As TextBox
    Friend WithEvents ActivateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeactivateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
    Friend WithEvents UG As CapaUtil.TellaNoGrid
End Class
