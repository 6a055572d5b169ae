<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteConnectionsForm

#Region "Declaraciones"
#Region "Privadas"
    Private components As System.ComponentModel.IContainer
    Private btn_conectar As CapaUtil.TellaNoBotonSinFoco
    Private Ayuda As CapaUtil.TellaNoBotonSinFoco
    Private btn_salir As CapaUtil.TellaNoBotonSinFoco
    Private lblAviso As System.Windows.Forms.Label
    Private uc_conexionesDis As Infragistics.Win.UltraWinGrid.UltraCombo
    Private BindingSourceFamilias As System.Windows.Forms.BindingSource
    Private DsFamilias As CapaUtil.DsConexionesRemotas
    Private ListBoxPruebaConexion As System.Windows.Forms.ListBox
    Private lbl_conexiones As System.Windows.Forms.Label
    Private Panel1 As System.Windows.Forms.Panel
#End Region

#End Region

#Region "Inicialización"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ConexionesRemotas", -1)
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IpDatos")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoDatos")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IpWcf")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoWcf")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InstanciaSQL")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usuario")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoBroadcast")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ListBoxPruebaConexion = New System.Windows.Forms.ListBox()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.btn_conectar = New CapaUtil.TellaNoBotonSinFoco()
        Me.Ayuda = New CapaUtil.TellaNoBotonSinFoco()
        Me.btn_salir = New CapaUtil.TellaNoBotonSinFoco()
        Me.lbl_conexiones = New System.Windows.Forms.Label()
        Me.uc_conexionesDis = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.BindingSourceFamilias = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFamilias = New CapaUtil.DsConexionesRemotas()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.uc_conexionesDis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Ayuda)
        Me.PanelPie.Controls.Add(Me.btn_salir)
        Me.PanelPie.Controls.Add(Me.btn_conectar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 255)
        Me.PanelPie.Size = New System.Drawing.Size(654, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.lbl_conexiones)
        Me.PanelPpal.Size = New System.Drawing.Size(654, 324)
        Me.PanelPpal.Controls.SetChildIndex(Me.lbl_conexiones, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ListBoxPruebaConexion
        '
        Me.ListBoxPruebaConexion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxPruebaConexion.ItemHeight = 16
        Me.ListBoxPruebaConexion.Location = New System.Drawing.Point(6, 60)
        Me.ListBoxPruebaConexion.Name = "ListBoxPruebaConexion"
        Me.ListBoxPruebaConexion.Size = New System.Drawing.Size(629, 164)
        Me.ListBoxPruebaConexion.TabIndex = 82
        '
        'lblAviso
        '
        Me.lblAviso.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAviso.Location = New System.Drawing.Point(6, 49)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(629, 186)
        Me.lblAviso.TabIndex = 81
        Me.lblAviso.Text = "XXX"
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_conectar
        '
        Me.btn_conectar.Appearance = Appearance11
        Me.btn_conectar.BackColor = System.Drawing.Color.Transparent
        Me.btn_conectar.ConHover = True
        Me.btn_conectar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_conectar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_conectar.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.btn_conectar.Image = Nothing
        Me.btn_conectar.Location = New System.Drawing.Point(472, 13)
        Me.btn_conectar.Name = "btn_conectar"
        Me.btn_conectar.PressedAppearance = Appearance11
        Me.btn_conectar.Size = New System.Drawing.Size(120, 40)
        Me.btn_conectar.TabIndex = 13
        Me.btn_conectar.Text = "Conectar"
        Me.btn_conectar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_conectar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Ayuda
        '
        Me.Ayuda.Appearance = Appearance9
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.ConHover = True
        Me.Ayuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.AYUDA
        Me.Ayuda.Image = Nothing
        Me.Ayuda.Location = New System.Drawing.Point(255, 13)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.PressedAppearance = Appearance9
        Me.Ayuda.Size = New System.Drawing.Size(120, 40)
        Me.Ayuda.TabIndex = 15
        Me.Ayuda.Text = "Ayuda"
        Me.Ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ayuda.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'btn_salir
        '
        Me.btn_salir.Appearance = Appearance1
        Me.btn_salir.BackColor = System.Drawing.Color.Transparent
        Me.btn_salir.ConHover = True
        Me.btn_salir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_salir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_salir.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.btn_salir.Image = Nothing
        Me.btn_salir.Location = New System.Drawing.Point(61, 13)
        Me.btn_salir.Name = "btn_salir"
        Me.btn_salir.PressedAppearance = Appearance1
        Me.btn_salir.Size = New System.Drawing.Size(120, 40)
        Me.btn_salir.TabIndex = 12
        Me.btn_salir.Text = "SALIR"
        Me.btn_salir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_salir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'lbl_conexiones
        '
        Me.lbl_conexiones.AutoSize = True
        Me.lbl_conexiones.BackColor = System.Drawing.Color.Transparent
        Me.lbl_conexiones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_conexiones.Location = New System.Drawing.Point(14, 22)
        Me.lbl_conexiones.Name = "lbl_conexiones"
        Me.lbl_conexiones.Size = New System.Drawing.Size(143, 15)
        Me.lbl_conexiones.TabIndex = 3
        Me.lbl_conexiones.Text = "Conexiones Disponibles"
        '
        'uc_conexionesDis
        '
        Me.uc_conexionesDis.AutoEdit = False
        Me.uc_conexionesDis.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uc_conexionesDis.DataSource = Me.BindingSourceFamilias
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.uc_conexionesDis.DisplayLayout.Appearance = Appearance7
        Me.uc_conexionesDis.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn22.Header.VisiblePosition = 0
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.Width = 91
        UltraGridColumn23.Header.VisiblePosition = 1
        UltraGridColumn23.Width = 290
        UltraGridColumn24.Header.VisiblePosition = 2
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.Width = 115
        UltraGridColumn25.Header.VisiblePosition = 3
        UltraGridColumn25.Hidden = True
        UltraGridColumn25.Width = 93
        UltraGridColumn26.Header.VisiblePosition = 4
        UltraGridColumn26.Hidden = True
        UltraGridColumn26.Width = 496
        UltraGridColumn27.Header.VisiblePosition = 5
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.Width = 93
        UltraGridColumn28.Header.VisiblePosition = 6
        UltraGridColumn28.Hidden = True
        UltraGridColumn28.Width = 115
        UltraGridColumn29.Header.VisiblePosition = 7
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.Width = 115
        UltraGridColumn30.Header.VisiblePosition = 8
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.Width = 115
        UltraGridColumn31.Header.VisiblePosition = 9
        UltraGridColumn31.Width = 122
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        Me.uc_conexionesDis.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Me.uc_conexionesDis.DisplayLayout.MaxColScrollRegions = 1
        Me.uc_conexionesDis.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uc_conexionesDis.DisplayLayout.Override.ActiveCellAppearance = Appearance10
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.uc_conexionesDis.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.uc_conexionesDis.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.uc_conexionesDis.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Me.uc_conexionesDis.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.uc_conexionesDis.DisplayLayout.Override.CellAppearance = Appearance13
        Me.uc_conexionesDis.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.uc_conexionesDis.DisplayLayout.Override.CellPadding = 0
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.uc_conexionesDis.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Left
        Me.uc_conexionesDis.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.uc_conexionesDis.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.uc_conexionesDis.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.uc_conexionesDis.DisplayLayout.Override.RowAppearance = Appearance8
        Me.uc_conexionesDis.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.uc_conexionesDis.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.uc_conexionesDis.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.uc_conexionesDis.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.uc_conexionesDis.DisplayMember = "Descripcion"
        Me.uc_conexionesDis.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.uc_conexionesDis.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uc_conexionesDis.Location = New System.Drawing.Point(6, 7)
        Me.uc_conexionesDis.Name = "uc_conexionesDis"
        Me.uc_conexionesDis.Size = New System.Drawing.Size(431, 32)
        Me.uc_conexionesDis.TabIndex = 0
        Me.uc_conexionesDis.ValueMember = "Codigo"
        '
        'BindingSourceFamilias
        '
        Me.BindingSourceFamilias.DataMember = "ConexionesRemotas"
        Me.BindingSourceFamilias.DataSource = Me.DsFamilias
        Me.BindingSourceFamilias.Sort = "Codigo"
        '
        'DsFamilias
        '
        Me.DsFamilias.DataSetName = "DsConexionesRemotas"
        Me.DsFamilias.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.uc_conexionesDis)
        Me.Panel1.Controls.Add(Me.ListBoxPruebaConexion)
        Me.Panel1.Controls.Add(Me.lblAviso)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(642, 243)
        Me.Panel1.TabIndex = 83
        '
        'FormConectarA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 324)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormConectarA"
        Me.ShowInTaskbar = False
        Me.Text = "Conexiones"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.uc_conexionesDis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
