<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormConectarEsclavoOnlineTPV
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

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
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.uc_conexionesDis = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.gp_conex = New System.Windows.Forms.GroupBox()
        Me.LabelConexActualDescripcion = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_Reintentar = New CapaRecursos.BotonNaranja()
        Me.gp_conex_nueva = New System.Windows.Forms.GroupBox()
        Me.PanelOpcionesAvanzadas = New System.Windows.Forms.Panel()
        Me.IpWcfLabel = New System.Windows.Forms.Label()
        Me.txt_rutaservidor = New CapaUtil.TellaNoEditorTexto()
        Me.txt_usuario = New CapaUtil.TellaNoEditorTexto()
        Me.lb_instancia = New System.Windows.Forms.Label()
        Me.txt_password = New CapaUtil.TellaNoEditorTexto()
        Me.lb_password = New System.Windows.Forms.Label()
        Me.txt_instancia = New CapaUtil.TellaNoEditorTexto()
        Me.lb_usuario = New System.Windows.Forms.Label()
        Me.btn_CambiarConexion = New CapaRecursos.BotonNaranja()
        Me.BotonMostrarOpcionesAvanzadas = New CapaRecursos.BotonNaranja()
        Me.txt_rutadatos = New CapaUtil.TellaNoEditorTexto()
        Me.txt_descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.IpDatosLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.btn_cancelar = New CapaRecursos.BotonNaranja()
        Me.btn_ayuda = New CapaRecursos.BotonNaranja()
        Me.ListBoxComprobacionConexion = New System.Windows.Forms.ListBox()
        Me.BotonBorrarLogEstado = New CapaRecursos.BotonNaranja()
        Me.LabelAvisoError = New System.Windows.Forms.Label()
        Me.BotonNaranjaTeclado = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.uc_conexionesDis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp_conex.SuspendLayout()
        Me.gp_conex_nueva.SuspendLayout()
        Me.PanelOpcionesAvanzadas.SuspendLayout()
        CType(Me.txt_rutaservidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_instancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rutadatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonNaranjaTeclado)
        Me.PanelPie.Controls.Add(Me.btn_ayuda)
        Me.PanelPie.Controls.Add(Me.btn_cancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 585)
        Me.PanelPie.Size = New System.Drawing.Size(809, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LabelAvisoError)
        Me.PanelPpal.Controls.Add(Me.BotonBorrarLogEstado)
        Me.PanelPpal.Controls.Add(Me.ListBoxComprobacionConexion)
        Me.PanelPpal.Controls.Add(Me.lblAviso)
        Me.PanelPpal.Controls.Add(Me.gp_conex)
        Me.PanelPpal.Controls.Add(Me.gp_conex_nueva)
        Me.PanelPpal.Size = New System.Drawing.Size(809, 654)
        Me.PanelPpal.Controls.SetChildIndex(Me.gp_conex_nueva, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.gp_conex, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.lblAviso, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ListBoxComprobacionConexion, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BotonBorrarLogEstado, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LabelAvisoError, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'lblAviso
        '
        Me.lblAviso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAviso.BackColor = System.Drawing.Color.White
        Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.Location = New System.Drawing.Point(9, 9)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(788, 74)
        Me.lblAviso.TabIndex = 0
        Me.lblAviso.Text = "PARA TRABAJAR CON LICENCIA DE ESCLAVO DEBE DISPONER UNA CONEXIÓN ACTIVA CON UN MA" & _
            "STER"
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uc_conexionesDis
        '
        Me.uc_conexionesDis.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.uc_conexionesDis.DisplayLayout.Appearance = Appearance1
        Me.uc_conexionesDis.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.uc_conexionesDis.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uc_conexionesDis.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.uc_conexionesDis.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.uc_conexionesDis.DisplayLayout.MaxColScrollRegions = 1
        Me.uc_conexionesDis.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uc_conexionesDis.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.uc_conexionesDis.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.uc_conexionesDis.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.uc_conexionesDis.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.uc_conexionesDis.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.uc_conexionesDis.DisplayLayout.Override.CellAppearance = Appearance8
        Me.uc_conexionesDis.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.uc_conexionesDis.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.uc_conexionesDis.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Left
        Me.uc_conexionesDis.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.uc_conexionesDis.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.uc_conexionesDis.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.uc_conexionesDis.DisplayLayout.Override.RowAppearance = Appearance11
        Me.uc_conexionesDis.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.uc_conexionesDis.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.uc_conexionesDis.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.uc_conexionesDis.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.uc_conexionesDis.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.uc_conexionesDis.DisplayMember = ""
        Me.uc_conexionesDis.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.uc_conexionesDis.Location = New System.Drawing.Point(11, 34)
        Me.uc_conexionesDis.Name = "uc_conexionesDis"
        Me.uc_conexionesDis.Size = New System.Drawing.Size(431, 22)
        Me.uc_conexionesDis.TabIndex = 86
        Me.uc_conexionesDis.ValueMember = ""
        '
        'gp_conex
        '
        Me.gp_conex.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gp_conex.BackColor = System.Drawing.Color.White
        Me.gp_conex.Controls.Add(Me.LabelConexActualDescripcion)
        Me.gp_conex.Controls.Add(Me.Label2)
        Me.gp_conex.Controls.Add(Me.btn_Reintentar)
        Me.gp_conex.Location = New System.Drawing.Point(9, 181)
        Me.gp_conex.Name = "gp_conex"
        Me.gp_conex.Size = New System.Drawing.Size(789, 68)
        Me.gp_conex.TabIndex = 2
        Me.gp_conex.TabStop = False
        '
        'LabelConexActualDescripcion
        '
        Me.LabelConexActualDescripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelConexActualDescripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelConexActualDescripcion.Location = New System.Drawing.Point(155, 26)
        Me.LabelConexActualDescripcion.Name = "LabelConexActualDescripcion"
        Me.LabelConexActualDescripcion.Size = New System.Drawing.Size(397, 25)
        Me.LabelConexActualDescripcion.TabIndex = 2
        Me.LabelConexActualDescripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Conexión Actual"
        '
        'btn_Reintentar
        '
        Me.btn_Reintentar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Reintentar.BackColor = System.Drawing.Color.Transparent
        Me.btn_Reintentar.ConHover = True
        Me.btn_Reintentar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_Reintentar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.btn_Reintentar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Reintentar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.btn_Reintentar.Image = Nothing
        Me.btn_Reintentar.Location = New System.Drawing.Point(585, 17)
        Me.btn_Reintentar.Name = "btn_Reintentar"
        Me.btn_Reintentar.Size = New System.Drawing.Size(191, 45)
        Me.btn_Reintentar.TabIndex = 0
        Me.btn_Reintentar.Text = "Reintentar"
        Me.btn_Reintentar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gp_conex_nueva
        '
        Me.gp_conex_nueva.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gp_conex_nueva.BackColor = System.Drawing.Color.White
        Me.gp_conex_nueva.Controls.Add(Me.PanelOpcionesAvanzadas)
        Me.gp_conex_nueva.Controls.Add(Me.btn_CambiarConexion)
        Me.gp_conex_nueva.Controls.Add(Me.BotonMostrarOpcionesAvanzadas)
        Me.gp_conex_nueva.Controls.Add(Me.txt_rutadatos)
        Me.gp_conex_nueva.Controls.Add(Me.txt_descripcion)
        Me.gp_conex_nueva.Controls.Add(Me.IpDatosLabel)
        Me.gp_conex_nueva.Controls.Add(Me.DescripcionLabel)
        Me.gp_conex_nueva.Location = New System.Drawing.Point(9, 255)
        Me.gp_conex_nueva.Name = "gp_conex_nueva"
        Me.gp_conex_nueva.Size = New System.Drawing.Size(788, 162)
        Me.gp_conex_nueva.TabIndex = 3
        Me.gp_conex_nueva.TabStop = False
        Me.gp_conex_nueva.Text = "Nueva Conexión"
        '
        'PanelOpcionesAvanzadas
        '
        Me.PanelOpcionesAvanzadas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.IpWcfLabel)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.txt_rutaservidor)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.txt_usuario)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.lb_instancia)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.txt_password)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.lb_password)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.txt_instancia)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.lb_usuario)
        Me.PanelOpcionesAvanzadas.Location = New System.Drawing.Point(6, 82)
        Me.PanelOpcionesAvanzadas.Name = "PanelOpcionesAvanzadas"
        Me.PanelOpcionesAvanzadas.Size = New System.Drawing.Size(778, 74)
        Me.PanelOpcionesAvanzadas.TabIndex = 0
        '
        'IpWcfLabel
        '
        Me.IpWcfLabel.AutoSize = True
        Me.IpWcfLabel.Location = New System.Drawing.Point(8, 10)
        Me.IpWcfLabel.Name = "IpWcfLabel"
        Me.IpWcfLabel.Size = New System.Drawing.Size(141, 18)
        Me.IpWcfLabel.TabIndex = 5
        Me.IpWcfLabel.Text = "Servidor Bloqueos:"
        '
        'txt_rutaservidor
        '
        Me.txt_rutaservidor.Location = New System.Drawing.Point(180, 7)
        Me.txt_rutaservidor.MaxLength = 50
        Me.txt_rutaservidor.Name = "txt_rutaservidor"
        Me.txt_rutaservidor.Size = New System.Drawing.Size(189, 27)
        Me.txt_rutaservidor.TabIndex = 0
        '
        'txt_usuario
        '
        Me.txt_usuario.Location = New System.Drawing.Point(180, 40)
        Me.txt_usuario.MaxLength = 50
        Me.txt_usuario.Name = "txt_usuario"
        Me.txt_usuario.Size = New System.Drawing.Size(189, 27)
        Me.txt_usuario.TabIndex = 2
        '
        'lb_instancia
        '
        Me.lb_instancia.AutoSize = True
        Me.lb_instancia.Location = New System.Drawing.Point(423, 10)
        Me.lb_instancia.Name = "lb_instancia"
        Me.lb_instancia.Size = New System.Drawing.Size(109, 18)
        Me.lb_instancia.TabIndex = 7
        Me.lb_instancia.Text = "Instancia SQL:"
        '
        'txt_password
        '
        Me.txt_password.Location = New System.Drawing.Point(538, 40)
        Me.txt_password.MaxLength = 50
        Me.txt_password.Name = "txt_password"
        Me.txt_password.Size = New System.Drawing.Size(189, 27)
        Me.txt_password.TabIndex = 4
        '
        'lb_password
        '
        Me.lb_password.AutoSize = True
        Me.lb_password.Location = New System.Drawing.Point(423, 45)
        Me.lb_password.Name = "lb_password"
        Me.lb_password.Size = New System.Drawing.Size(82, 18)
        Me.lb_password.TabIndex = 3
        Me.lb_password.Text = "Password:"
        '
        'txt_instancia
        '
        Me.txt_instancia.Location = New System.Drawing.Point(538, 7)
        Me.txt_instancia.MaxLength = 50
        Me.txt_instancia.Name = "txt_instancia"
        Me.txt_instancia.Size = New System.Drawing.Size(189, 27)
        Me.txt_instancia.TabIndex = 1
        '
        'lb_usuario
        '
        Me.lb_usuario.AutoSize = True
        Me.lb_usuario.Location = New System.Drawing.Point(8, 45)
        Me.lb_usuario.Name = "lb_usuario"
        Me.lb_usuario.Size = New System.Drawing.Size(66, 18)
        Me.lb_usuario.TabIndex = 6
        Me.lb_usuario.Text = "Usuario:"
        '
        'btn_CambiarConexion
        '
        Me.btn_CambiarConexion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_CambiarConexion.BackColor = System.Drawing.Color.Transparent
        Me.btn_CambiarConexion.ConHover = True
        Me.btn_CambiarConexion.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_CambiarConexion.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.btn_CambiarConexion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CambiarConexion.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.btn_CambiarConexion.Image = Nothing
        Me.btn_CambiarConexion.Location = New System.Drawing.Point(585, 25)
        Me.btn_CambiarConexion.Name = "btn_CambiarConexion"
        Me.btn_CambiarConexion.Size = New System.Drawing.Size(191, 45)
        Me.btn_CambiarConexion.TabIndex = 5
        Me.btn_CambiarConexion.Text = "CAMBIAR CONEXIÓN"
        Me.btn_CambiarConexion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonMostrarOpcionesAvanzadas
        '
        Me.BotonMostrarOpcionesAvanzadas.BackColor = System.Drawing.Color.Transparent
        Me.BotonMostrarOpcionesAvanzadas.ConHover = True
        Me.BotonMostrarOpcionesAvanzadas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonMostrarOpcionesAvanzadas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.BotonMostrarOpcionesAvanzadas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonMostrarOpcionesAvanzadas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonMostrarOpcionesAvanzadas.Image = Nothing
        Me.BotonMostrarOpcionesAvanzadas.Location = New System.Drawing.Point(432, 25)
        Me.BotonMostrarOpcionesAvanzadas.Name = "BotonMostrarOpcionesAvanzadas"
        Me.BotonMostrarOpcionesAvanzadas.Size = New System.Drawing.Size(44, 45)
        Me.BotonMostrarOpcionesAvanzadas.TabIndex = 4
        Me.BotonMostrarOpcionesAvanzadas.Text = "+"
        Me.BotonMostrarOpcionesAvanzadas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_rutadatos
        '
        Me.txt_rutadatos.Location = New System.Drawing.Point(186, 49)
        Me.txt_rutadatos.MaxLength = 50
        Me.txt_rutadatos.Name = "txt_rutadatos"
        Me.txt_rutadatos.Size = New System.Drawing.Size(233, 27)
        Me.txt_rutadatos.TabIndex = 2
        '
        'txt_descripcion
        '
        Me.txt_descripcion.Location = New System.Drawing.Point(186, 16)
        Me.txt_descripcion.MaxLength = 40
        Me.txt_descripcion.Name = "txt_descripcion"
        Me.txt_descripcion.Size = New System.Drawing.Size(233, 27)
        Me.txt_descripcion.TabIndex = 1
        '
        'IpDatosLabel
        '
        Me.IpDatosLabel.AutoSize = True
        Me.IpDatosLabel.Location = New System.Drawing.Point(13, 57)
        Me.IpDatosLabel.Name = "IpDatosLabel"
        Me.IpDatosLabel.Size = New System.Drawing.Size(67, 18)
        Me.IpDatosLabel.TabIndex = 3
        Me.IpDatosLabel.Text = "Servidor"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Location = New System.Drawing.Point(14, 25)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(92, 18)
        Me.DescripcionLabel.TabIndex = 0
        Me.DescripcionLabel.Text = "Descripción"
        '
        'btn_cancelar
        '
        Me.btn_cancelar.BackColor = System.Drawing.Color.Transparent
        Me.btn_cancelar.ConHover = True
        Me.btn_cancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_cancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.btn_cancelar.Image = Nothing
        Me.btn_cancelar.Location = New System.Drawing.Point(624, 11)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(159, 45)
        Me.btn_cancelar.TabIndex = 2
        Me.btn_cancelar.Text = "Cancelar"
        Me.btn_cancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_ayuda
        '
        Me.btn_ayuda.BackColor = System.Drawing.Color.Transparent
        Me.btn_ayuda.ConHover = True
        Me.btn_ayuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ayuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.btn_ayuda.Image = Nothing
        Me.btn_ayuda.Location = New System.Drawing.Point(24, 11)
        Me.btn_ayuda.Name = "btn_ayuda"
        Me.btn_ayuda.Size = New System.Drawing.Size(159, 45)
        Me.btn_ayuda.TabIndex = 0
        Me.btn_ayuda.Text = "Ayuda"
        Me.btn_ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBoxComprobacionConexion
        '
        Me.ListBoxComprobacionConexion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBoxComprobacionConexion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxComprobacionConexion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxComprobacionConexion.ItemHeight = 15
        Me.ListBoxComprobacionConexion.Location = New System.Drawing.Point(9, 423)
        Me.ListBoxComprobacionConexion.Name = "ListBoxComprobacionConexion"
        Me.ListBoxComprobacionConexion.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBoxComprobacionConexion.Size = New System.Drawing.Size(738, 152)
        Me.ListBoxComprobacionConexion.TabIndex = 4
        '
        'BotonBorrarLogEstado
        '
        Me.BotonBorrarLogEstado.BackColor = System.Drawing.Color.Transparent
        Me.BotonBorrarLogEstado.ConHover = True
        Me.BotonBorrarLogEstado.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonBorrarLogEstado.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.BotonBorrarLogEstado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBorrarLogEstado.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BotonBorrarLogEstado.Image = Nothing
        Me.BotonBorrarLogEstado.Location = New System.Drawing.Point(752, 474)
        Me.BotonBorrarLogEstado.Name = "BotonBorrarLogEstado"
        Me.BotonBorrarLogEstado.Size = New System.Drawing.Size(45, 45)
        Me.BotonBorrarLogEstado.TabIndex = 5
        Me.BotonBorrarLogEstado.Text = Nothing
        Me.BotonBorrarLogEstado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAvisoError
        '
        Me.LabelAvisoError.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAvisoError.BackColor = System.Drawing.Color.White
        Me.LabelAvisoError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAvisoError.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAvisoError.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelAvisoError.Image = Global.CapaUtil.My.Resources.Resources.msgbox_stop
        Me.LabelAvisoError.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelAvisoError.Location = New System.Drawing.Point(9, 94)
        Me.LabelAvisoError.Name = "LabelAvisoError"
        Me.LabelAvisoError.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelAvisoError.Size = New System.Drawing.Size(788, 78)
        Me.LabelAvisoError.TabIndex = 1
        Me.LabelAvisoError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonNaranjaTeclado
        '
        Me.BotonNaranjaTeclado.BackColor = System.Drawing.Color.Transparent
        Me.BotonNaranjaTeclado.ConHover = True
        Me.BotonNaranjaTeclado.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonNaranjaTeclado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonNaranjaTeclado.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonNaranjaTeclado.Image = Nothing
        Me.BotonNaranjaTeclado.Location = New System.Drawing.Point(324, 11)
        Me.BotonNaranjaTeclado.Name = "BotonNaranjaTeclado"
        Me.BotonNaranjaTeclado.Size = New System.Drawing.Size(159, 45)
        Me.BotonNaranjaTeclado.TabIndex = 1
        Me.BotonNaranjaTeclado.Text = "Teclado"
        Me.BotonNaranjaTeclado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormConectarOnlineTPV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(809, 654)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormConectarOnlineTPV"
        Me.Text = "¡ A T E N C I Ó N !"
        Me.TopMost = True
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.uc_conexionesDis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp_conex.ResumeLayout(False)
        Me.gp_conex.PerformLayout()
        Me.gp_conex_nueva.ResumeLayout(False)
        Me.gp_conex_nueva.PerformLayout()
        Me.PanelOpcionesAvanzadas.ResumeLayout(False)
        Me.PanelOpcionesAvanzadas.PerformLayout()
        CType(Me.txt_rutaservidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_usuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_instancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_rutadatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents uc_conexionesDis As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents gp_conex As System.Windows.Forms.GroupBox
    Friend WithEvents gp_conex_nueva As System.Windows.Forms.GroupBox
    Friend WithEvents lb_instancia As System.Windows.Forms.Label
    Friend WithEvents lb_password As System.Windows.Forms.Label
    Friend WithEvents lb_usuario As System.Windows.Forms.Label
    Friend WithEvents txt_instancia As TellaNoEditorTexto
    Friend WithEvents txt_password As TellaNoEditorTexto
    Friend WithEvents txt_usuario As TellaNoEditorTexto
    Friend WithEvents txt_rutadatos As TellaNoEditorTexto
    Friend WithEvents txt_descripcion As TellaNoEditorTexto
    Private WithEvents IpDatosLabel As System.Windows.Forms.Label
    Private WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents btn_ayuda As CapaRecursos.BotonNaranja
    Friend WithEvents btn_cancelar As CapaRecursos.BotonNaranja
    Friend WithEvents btn_CambiarConexion As CapaRecursos.BotonNaranja
    Friend WithEvents btn_Reintentar As CapaRecursos.BotonNaranja
    Friend WithEvents LabelConexActualDescripcion As Label
    Private WithEvents Label2 As Label
    Friend WithEvents PanelOpcionesAvanzadas As Panel
    Friend WithEvents BotonMostrarOpcionesAvanzadas As CapaRecursos.BotonNaranja
    Friend WithEvents ListBoxComprobacionConexion As ListBox
    Friend WithEvents BotonBorrarLogEstado As CapaRecursos.BotonNaranja
    Friend WithEvents LabelAvisoError As Label
    Friend WithEvents BotonNaranjaTeclado As CapaRecursos.BotonNaranja
    Private WithEvents IpWcfLabel As Label
    Friend WithEvents txt_rutaservidor As TellaNoEditorTexto
End Class
