<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PluDepartmentSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelDepartments = New System.Windows.Forms.Panel()
        Me.GridDepartments = New CapaUtil.TellaNoGrid()
        Me.ButtonDepartmentDown = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonDepartmentUp = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelArticles = New System.Windows.Forms.Panel()
        Me.GridArticles = New CapaUtil.TellaNoGrid()
        Me.ButtonArticleDown = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonArticleUp = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSearchExtended = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSearchByName = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonExit = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonAccept = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelDepartments.SuspendLayout()
        CType(Me.GridDepartments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelArticles.SuspendLayout()
        CType(Me.GridArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonSearchExtended)
        Me.PanelPie.Controls.Add(Me.ButtonAccept)
        Me.PanelPie.Controls.Add(Me.ButtonSearchByName)
        Me.PanelPie.Controls.Add(Me.ButtonExit)
        Me.PanelPie.Location = New System.Drawing.Point(0, 653)
        Me.PanelPie.Size = New System.Drawing.Size(648, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelArticles)
        Me.PanelPpal.Controls.Add(Me.PanelDepartments)
        Me.PanelPpal.Size = New System.Drawing.Size(648, 722)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelDepartments, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelArticles, 0)
        '
        'PanelDepartments
        '
        Me.PanelDepartments.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelDepartments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDepartments.Controls.Add(Me.GridDepartments)
        Me.PanelDepartments.Controls.Add(Me.ButtonDepartmentDown)
        Me.PanelDepartments.Controls.Add(Me.ButtonDepartmentUp)
        Me.PanelDepartments.Location = New System.Drawing.Point(5, 5)
        Me.PanelDepartments.Name = "Panel1"
        Me.PanelDepartments.Size = New System.Drawing.Size(637, 321)
        Me.PanelDepartments.TabIndex = 35
        '
        'GridDepartments
        '
        Me.GridDepartments.ArribaAbajo = False
        Me.GridDepartments.AsignarLayoutEdicion = False
        Me.GridDepartments.AsignarLayoutLectura = True
        Me.GridDepartments.BloquearEdicion = False
        Me.GridDepartments.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridDepartments.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.GridDepartments.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridDepartments.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.GridDepartments.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Me.GridDepartments.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.GridDepartments.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.GridDepartments.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.GridDepartments.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridDepartments.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridDepartments.Location = New System.Drawing.Point(0, 0)
        Me.GridDepartments.Name = "GridDepartamentos"
        Me.GridDepartments.Size = New System.Drawing.Size(581, 319)
        Me.GridDepartments.TabIndex = 69
        '
        'ButtonDepartmentDown
        '
        Me.ButtonDepartmentDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDepartmentDown.Appearance = Appearance11
        Me.ButtonDepartmentDown.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDepartmentDown.ConHover = True
        Me.ButtonDepartmentDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonDepartmentDown.EstiloVisual = CType(1, CapaRecursos.BotonNaranja.TipoEstiloVisual)
        Me.ButtonDepartmentDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDepartmentDown.Icono = CType(12, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonDepartmentDown.Image = Nothing
        Me.ButtonDepartmentDown.Location = New System.Drawing.Point(585, 269)
        Me.ButtonDepartmentDown.Name = "FlechaDepar2"
        Me.ButtonDepartmentDown.PressedAppearance = Appearance11
        Me.ButtonDepartmentDown.Size = New System.Drawing.Size(45, 45)
        Me.ButtonDepartmentDown.TabIndex = 68
        Me.ButtonDepartmentDown.Text = Nothing
        Me.ButtonDepartmentDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonDepartmentDown.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonDepartmentUp
        '
        Me.ButtonDepartmentUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDepartmentUp.Appearance = Appearance18
        Me.ButtonDepartmentUp.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDepartmentUp.ConHover = True
        Me.ButtonDepartmentUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonDepartmentUp.EstiloVisual = CType(1, CapaRecursos.BotonNaranja.TipoEstiloVisual)
        Me.ButtonDepartmentUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDepartmentUp.Icono = CType(11, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonDepartmentUp.Image = Nothing
        Me.ButtonDepartmentUp.Location = New System.Drawing.Point(585, 4)
        Me.ButtonDepartmentUp.Name = "FlechaDepar1"
        Me.ButtonDepartmentUp.PressedAppearance = Appearance18
        Me.ButtonDepartmentUp.Size = New System.Drawing.Size(45, 45)
        Me.ButtonDepartmentUp.TabIndex = 67
        Me.ButtonDepartmentUp.Text = Nothing
        Me.ButtonDepartmentUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonDepartmentUp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'PanelArticles
        '
        Me.PanelArticles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelArticles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelArticles.Controls.Add(Me.GridArticles)
        Me.PanelArticles.Controls.Add(Me.ButtonArticleDown)
        Me.PanelArticles.Controls.Add(Me.ButtonArticleUp)
        Me.PanelArticles.Location = New System.Drawing.Point(5, 330)
        Me.PanelArticles.Name = "Panel2"
        Me.PanelArticles.Size = New System.Drawing.Size(637, 318)
        Me.PanelArticles.TabIndex = 36
        '
        'GridArticles
        '
        Me.GridArticles.ArribaAbajo = False
        Me.GridArticles.AsignarLayoutEdicion = False
        Me.GridArticles.AsignarLayoutLectura = True
        Me.GridArticles.BloquearEdicion = False
        Me.GridArticles.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Appearance8.BackColor2 = System.Drawing.Color.SlateGray
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.Black
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridArticles.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.GridArticles.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridArticles.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.GridArticles.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Me.GridArticles.DisplayLayout.Override.RowSelectorAppearance = Appearance3
        Me.GridArticles.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance34.BackColor = System.Drawing.Color.SlateGray
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Arial"
        Appearance34.FontData.SizeInPoints = 9.0!
        Appearance34.ForeColor = System.Drawing.Color.White
        Me.GridArticles.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance34
        Me.GridArticles.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridArticles.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridArticles.Location = New System.Drawing.Point(0, 0)
        Me.GridArticles.Name = "GridArticulos"
        Me.GridArticles.Size = New System.Drawing.Size(581, 316)
        Me.GridArticles.TabIndex = 71
        '
        'ButtonArticleDown
        '
        Me.ButtonArticleDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonArticleDown.Appearance = Appearance20
        Me.ButtonArticleDown.BackColor = System.Drawing.Color.Transparent
        Me.ButtonArticleDown.ConHover = True
        Me.ButtonArticleDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonArticleDown.EstiloVisual = CType(1, CapaRecursos.BotonNaranja.TipoEstiloVisual)
        Me.ButtonArticleDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonArticleDown.Icono = CType(12, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonArticleDown.Image = Nothing
        Me.ButtonArticleDown.Location = New System.Drawing.Point(584, 267)
        Me.ButtonArticleDown.Name = "FlechaArt2"
        Me.ButtonArticleDown.PressedAppearance = Appearance20
        Me.ButtonArticleDown.Size = New System.Drawing.Size(45, 45)
        Me.ButtonArticleDown.TabIndex = 70
        Me.ButtonArticleDown.Text = Nothing
        Me.ButtonArticleDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonArticleDown.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonArticleUp
        '
        Me.ButtonArticleUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonArticleUp.Appearance = Appearance19
        Me.ButtonArticleUp.BackColor = System.Drawing.Color.Transparent
        Me.ButtonArticleUp.ConHover = True
        Me.ButtonArticleUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonArticleUp.EstiloVisual = CType(1, CapaRecursos.BotonNaranja.TipoEstiloVisual)
        Me.ButtonArticleUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonArticleUp.Icono = CType(11, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonArticleUp.Image = Nothing
        Me.ButtonArticleUp.Location = New System.Drawing.Point(584, 5)
        Me.ButtonArticleUp.Name = "FlechaArt1"
        Me.ButtonArticleUp.PressedAppearance = Appearance19
        Me.ButtonArticleUp.Size = New System.Drawing.Size(45, 45)
        Me.ButtonArticleUp.TabIndex = 69
        Me.ButtonArticleUp.Text = Nothing
        Me.ButtonArticleUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonArticleUp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonSearchExtended
        '
        Me.ButtonSearchExtended.Appearance = Appearance22
        Me.ButtonSearchExtended.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSearchExtended.ConHover = True
        Me.ButtonSearchExtended.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSearchExtended.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearchExtended.Icono = CType(0, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonSearchExtended.Image = Nothing
        Me.ButtonSearchExtended.Location = New System.Drawing.Point(330, 14)
        Me.ButtonSearchExtended.Name = "BusquedaTyc"
        Me.ButtonSearchExtended.PressedAppearance = Appearance22
        Me.ButtonSearchExtended.Size = New System.Drawing.Size(160, 38)
        Me.ButtonSearchExtended.TabIndex = 74
        Me.ButtonSearchExtended.Text = "Buscar Ampliada"
        Me.ButtonSearchExtended.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSearchExtended.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonSearchByName
        '
        Me.ButtonSearchByName.Appearance = Appearance21
        Me.ButtonSearchByName.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSearchByName.ConHover = True
        Me.ButtonSearchByName.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSearchByName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearchByName.Icono = CType(0, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonSearchByName.Image = Nothing
        Me.ButtonSearchByName.Location = New System.Drawing.Point(157, 14)
        Me.ButtonSearchByName.Name = "Funcion1"
        Me.ButtonSearchByName.PressedAppearance = Appearance21
        Me.ButtonSearchByName.Size = New System.Drawing.Size(160, 38)
        Me.ButtonSearchByName.TabIndex = 73
        Me.ButtonSearchByName.Text = "Buscar x Nombre"
        Me.ButtonSearchByName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSearchByName.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonExit
        '
        Me.ButtonExit.Appearance = Appearance14
        Me.ButtonExit.BackColor = System.Drawing.Color.Transparent
        Me.ButtonExit.ConHover = True
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Icono = CType(3, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonExit.Image = Nothing
        Me.ButtonExit.Location = New System.Drawing.Point(20, 14)
        Me.ButtonExit.Name = "Funcion3"
        Me.ButtonExit.PressedAppearance = Appearance14
        Me.ButtonExit.Size = New System.Drawing.Size(124, 38)
        Me.ButtonExit.TabIndex = 72
        Me.ButtonExit.Text = "Salir"
        Me.ButtonExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ButtonAccept
        '
        Me.ButtonAccept.Appearance = Appearance35
        Me.ButtonAccept.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAccept.ConHover = True
        Me.ButtonAccept.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccept.Icono = CType(1, CapaRecursos.BotonNaranja.IconoBoton)
        Me.ButtonAccept.Image = Nothing
        Me.ButtonAccept.Location = New System.Drawing.Point(503, 14)
        Me.ButtonAccept.Name = "Funcion2"
        Me.ButtonAccept.PressedAppearance = Appearance35
        Me.ButtonAccept.Size = New System.Drawing.Size(124, 38)
        Me.ButtonAccept.TabIndex = 71
        Me.ButtonAccept.Text = "Aceptar"
        Me.ButtonAccept.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonAccept.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTpvBuscarPlus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 722)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(660, 768)
        Me.MinimumSize = New System.Drawing.Size(660, 768)
        Me.Name = "FormTpvBuscarPlus"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE PLUs POR DEPARTAMENTO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelDepartments.ResumeLayout(False)
        CType(Me.GridDepartments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelArticles.ResumeLayout(False)
        CType(Me.GridArticles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelDepartments As System.Windows.Forms.Panel
    Friend WithEvents PanelArticles As System.Windows.Forms.Panel
    Friend WithEvents ButtonSearchByName As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonExit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonAccept As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonDepartmentDown As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonDepartmentUp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonArticleDown As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonArticleUp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridDepartments As CapaUtil.TellaNoGrid
    Friend WithEvents GridArticles As CapaUtil.TellaNoGrid
    Friend WithEvents ButtonSearchExtended As CapaUtil.TellaNoBotonSinFoco

End Class
