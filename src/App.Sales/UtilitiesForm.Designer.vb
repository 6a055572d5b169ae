Imports CapaUtil
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UtilitiesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.UtilityKey24 = New CapaUtil.zLaTecla()
        Me.UtilityKey23 = New CapaUtil.zLaTecla()
        Me.UtilityKey22 = New CapaUtil.zLaTecla()
        Me.UtilityKey21 = New CapaUtil.zLaTecla()
        Me.UtilityKey20 = New CapaUtil.zLaTecla()
        Me.UtilityKey19 = New CapaUtil.zLaTecla()
        Me.UtilityKey18 = New CapaUtil.zLaTecla()
        Me.UtilityKey17 = New CapaUtil.zLaTecla()
        Me.UtilityKey16 = New CapaUtil.zLaTecla()
        Me.UtilityKey15 = New CapaUtil.zLaTecla()
        Me.UtilityKey14 = New CapaUtil.zLaTecla()
        Me.UtilityKey13 = New CapaUtil.zLaTecla()
        Me.UtilityKey12 = New CapaUtil.zLaTecla()
        Me.UtilityKey11 = New CapaUtil.zLaTecla()
        Me.UtilityKey10 = New CapaUtil.zLaTecla()
        Me.UtilityKey9 = New CapaUtil.zLaTecla()
        Me.UtilityKey8 = New CapaUtil.zLaTecla()
        Me.UtilityKey7 = New CapaUtil.zLaTecla()
        Me.UtilityKey6 = New CapaUtil.zLaTecla()
        Me.UtilityKey5 = New CapaUtil.zLaTecla()
        Me.UtilityKey4 = New CapaUtil.zLaTecla()
        Me.UtilityKey3 = New CapaUtil.zLaTecla()
        Me.UtilityKey2 = New CapaUtil.zLaTecla()
        Me.UtilityKey1 = New CapaUtil.zLaTecla()
        Me.UtilityKey28 = New CapaUtil.zLaTecla()
        Me.UtilityKey27 = New CapaUtil.zLaTecla()
        Me.UtilityKey26 = New CapaUtil.zLaTecla()
        Me.UtilityKey25 = New CapaUtil.zLaTecla()
        Me.UtilityKey30 = New CapaUtil.zLaTecla()
        Me.UtilityKey29 = New CapaUtil.zLaTecla()
        Me.UtilityKey35 = New CapaUtil.zLaTecla()
        Me.UtilityKey34 = New CapaUtil.zLaTecla()
        Me.UtilityKey33 = New CapaUtil.zLaTecla()
        Me.UtilityKey32 = New CapaUtil.zLaTecla()
        Me.UtilityKey31 = New CapaUtil.zLaTecla()
        Me.UtilityKey40 = New CapaUtil.zLaTecla()
        Me.UtilityKey39 = New CapaUtil.zLaTecla()
        Me.UtilityKey38 = New CapaUtil.zLaTecla()
        Me.UtilityKey37 = New CapaUtil.zLaTecla()
        Me.UtilityKey36 = New CapaUtil.zLaTecla()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 480)
        Me.PanelPie.Size = New System.Drawing.Size(819, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ButtonsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(819, 549)
        Me.PanelPpal.Controls.SetChildIndex(Me.ButtonsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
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
        Me.CancelButton.Location = New System.Drawing.Point(326, 16)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(141, 37)
        Me.CancelButton.TabIndex = 62
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.White
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey40)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey39)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey38)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey37)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey36)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey35)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey34)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey33)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey32)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey31)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey30)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey29)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey28)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey27)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey26)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey25)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey24)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey23)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey22)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey21)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey20)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey19)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey18)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey17)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey16)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey15)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey14)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey13)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey12)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey11)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey10)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey9)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey8)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey7)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey6)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey5)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey4)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey3)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey2)
        Me.ButtonsPanel.Controls.Add(Me.UtilityKey1)
        Me.ButtonsPanel.Location = New System.Drawing.Point(12, 10)
        Me.ButtonsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonsPanel.Name = "Panel1"
        Me.ButtonsPanel.Size = New System.Drawing.Size(795, 465)
        Me.ButtonsPanel.TabIndex = 41
        '
        'UtilityKey24
        '
        Me.UtilityKey24.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey24.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey24.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey24.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey24.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey24.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey24.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey24.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey24.Location = New System.Drawing.Point(482, 235)
        Me.UtilityKey24.Name = "Utilidad24"
        Me.UtilityKey24.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey24.TabIndex = 0
        Me.UtilityKey24.TabStop = False
        Me.UtilityKey24.Text = "Utilidad24"
        '
        'UtilityKey23
        '
        Me.UtilityKey23.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey23.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey23.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey23.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey23.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey23.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey23.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey23.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey23.Location = New System.Drawing.Point(326, 235)
        Me.UtilityKey23.Name = "Utilidad23"
        Me.UtilityKey23.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey23.TabIndex = 0
        Me.UtilityKey23.TabStop = False
        Me.UtilityKey23.Text = "Utilidad23"
        '
        'UtilityKey22
        '
        Me.UtilityKey22.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey22.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey22.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey22.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey22.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey22.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey22.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey22.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey22.Location = New System.Drawing.Point(170, 235)
        Me.UtilityKey22.Name = "Utilidad22"
        Me.UtilityKey22.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey22.TabIndex = 0
        Me.UtilityKey22.TabStop = False
        Me.UtilityKey22.Text = "Utilidad22"
        '
        'UtilityKey21
        '
        Me.UtilityKey21.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey21.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey21.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey21.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey21.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey21.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey21.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey21.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey21.Location = New System.Drawing.Point(13, 235)
        Me.UtilityKey21.Name = "Utilidad21"
        Me.UtilityKey21.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey21.TabIndex = 0
        Me.UtilityKey21.TabStop = False
        Me.UtilityKey21.Text = "Utilidad21"
        '
        'UtilityKey20
        '
        Me.UtilityKey20.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey20.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey20.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey20.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey20.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey20.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey20.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey20.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey20.Location = New System.Drawing.Point(638, 180)
        Me.UtilityKey20.Name = "Utilidad20"
        Me.UtilityKey20.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey20.TabIndex = 0
        Me.UtilityKey20.TabStop = False
        Me.UtilityKey20.Text = "Utilidad20"
        '
        'UtilityKey19
        '
        Me.UtilityKey19.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey19.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey19.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey19.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey19.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey19.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey19.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey19.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey19.Location = New System.Drawing.Point(482, 180)
        Me.UtilityKey19.Name = "Utilidad19"
        Me.UtilityKey19.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey19.TabIndex = 0
        Me.UtilityKey19.TabStop = False
        Me.UtilityKey19.Text = "Utilidad19"
        '
        'UtilityKey18
        '
        Me.UtilityKey18.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey18.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey18.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey18.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey18.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey18.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey18.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey18.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey18.Location = New System.Drawing.Point(326, 180)
        Me.UtilityKey18.Name = "Utilidad18"
        Me.UtilityKey18.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey18.TabIndex = 0
        Me.UtilityKey18.TabStop = False
        Me.UtilityKey18.Text = "Utilidad18"
        '
        'UtilityKey17
        '
        Me.UtilityKey17.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey17.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey17.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey17.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey17.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey17.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey17.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey17.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey17.Location = New System.Drawing.Point(169, 180)
        Me.UtilityKey17.Name = "Utilidad17"
        Me.UtilityKey17.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey17.TabIndex = 0
        Me.UtilityKey17.TabStop = False
        Me.UtilityKey17.Text = "Utilidad17"
        '
        'UtilityKey16
        '
        Me.UtilityKey16.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey16.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey16.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey16.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey16.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey16.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey16.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey16.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey16.Location = New System.Drawing.Point(13, 180)
        Me.UtilityKey16.Name = "Utilidad16"
        Me.UtilityKey16.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey16.TabIndex = 0
        Me.UtilityKey16.TabStop = False
        Me.UtilityKey16.Text = "Utilidad16"
        '
        'UtilityKey15
        '
        Me.UtilityKey15.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey15.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey15.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey15.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey15.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey15.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey15.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey15.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey15.Location = New System.Drawing.Point(638, 125)
        Me.UtilityKey15.Name = "Utilidad15"
        Me.UtilityKey15.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey15.TabIndex = 0
        Me.UtilityKey15.TabStop = False
        Me.UtilityKey15.Text = "Utilidad15"
        '
        'UtilityKey14
        '
        Me.UtilityKey14.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey14.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey14.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey14.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey14.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey14.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey14.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey14.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey14.Location = New System.Drawing.Point(482, 125)
        Me.UtilityKey14.Name = "Utilidad14"
        Me.UtilityKey14.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey14.TabIndex = 0
        Me.UtilityKey14.TabStop = False
        Me.UtilityKey14.Text = "Utilidad14"
        '
        'UtilityKey13
        '
        Me.UtilityKey13.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey13.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey13.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey13.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey13.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey13.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey13.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey13.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey13.Location = New System.Drawing.Point(326, 125)
        Me.UtilityKey13.Name = "Utilidad13"
        Me.UtilityKey13.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey13.TabIndex = 0
        Me.UtilityKey13.TabStop = False
        Me.UtilityKey13.Text = "Utilidad13"
        '
        'UtilityKey12
        '
        Me.UtilityKey12.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey12.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey12.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey12.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey12.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey12.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey12.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey12.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey12.Location = New System.Drawing.Point(169, 125)
        Me.UtilityKey12.Name = "Utilidad12"
        Me.UtilityKey12.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey12.TabIndex = 0
        Me.UtilityKey12.TabStop = False
        Me.UtilityKey12.Text = "Utilidad12"
        '
        'UtilityKey11
        '
        Me.UtilityKey11.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey11.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey11.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey11.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey11.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey11.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey11.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey11.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey11.Location = New System.Drawing.Point(13, 125)
        Me.UtilityKey11.Name = "Utilidad11"
        Me.UtilityKey11.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey11.TabIndex = 0
        Me.UtilityKey11.TabStop = False
        Me.UtilityKey11.Text = "Utilidad11"
        '
        'UtilityKey10
        '
        Me.UtilityKey10.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey10.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey10.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey10.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey10.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey10.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey10.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey10.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey10.Location = New System.Drawing.Point(638, 70)
        Me.UtilityKey10.Name = "Utilidad10"
        Me.UtilityKey10.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey10.TabIndex = 0
        Me.UtilityKey10.TabStop = False
        Me.UtilityKey10.Text = "Utilidad10"
        '
        'UtilityKey9
        '
        Me.UtilityKey9.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey9.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey9.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey9.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey9.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey9.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey9.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey9.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey9.Location = New System.Drawing.Point(482, 70)
        Me.UtilityKey9.Name = "Utilidad9"
        Me.UtilityKey9.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey9.TabIndex = 0
        Me.UtilityKey9.TabStop = False
        Me.UtilityKey9.Text = "Utilidad9"
        '
        'UtilityKey8
        '
        Me.UtilityKey8.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey8.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey8.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey8.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey8.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey8.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey8.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey8.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey8.Location = New System.Drawing.Point(325, 70)
        Me.UtilityKey8.Name = "Utilidad8"
        Me.UtilityKey8.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey8.TabIndex = 0
        Me.UtilityKey8.TabStop = False
        Me.UtilityKey8.Text = "Utilidad8"
        '
        'UtilityKey7
        '
        Me.UtilityKey7.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey7.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey7.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey7.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey7.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey7.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey7.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey7.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey7.Location = New System.Drawing.Point(169, 70)
        Me.UtilityKey7.Name = "Utilidad7"
        Me.UtilityKey7.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey7.TabIndex = 0
        Me.UtilityKey7.TabStop = False
        Me.UtilityKey7.Text = "Utilidad7"
        '
        'UtilityKey6
        '
        Me.UtilityKey6.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey6.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey6.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey6.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey6.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey6.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey6.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey6.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey6.Location = New System.Drawing.Point(13, 70)
        Me.UtilityKey6.Name = "Utilidad6"
        Me.UtilityKey6.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey6.TabIndex = 0
        Me.UtilityKey6.TabStop = False
        Me.UtilityKey6.Text = "Utilidad6"
        '
        'UtilityKey5
        '
        Me.UtilityKey5.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey5.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey5.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey5.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey5.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey5.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey5.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey5.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey5.Location = New System.Drawing.Point(638, 15)
        Me.UtilityKey5.Name = "Utilidad5"
        Me.UtilityKey5.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey5.TabIndex = 0
        Me.UtilityKey5.TabStop = False
        Me.UtilityKey5.Text = "Utilidad5"
        '
        'UtilityKey4
        '
        Me.UtilityKey4.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey4.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey4.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey4.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey4.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey4.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey4.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey4.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey4.Location = New System.Drawing.Point(482, 15)
        Me.UtilityKey4.Name = "Utilidad4"
        Me.UtilityKey4.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey4.TabIndex = 0
        Me.UtilityKey4.TabStop = False
        Me.UtilityKey4.Text = "Utilidad4"
        '
        'UtilityKey3
        '
        Me.UtilityKey3.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey3.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey3.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey3.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey3.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey3.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey3.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey3.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey3.Location = New System.Drawing.Point(326, 15)
        Me.UtilityKey3.Name = "Utilidad3"
        Me.UtilityKey3.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey3.TabIndex = 0
        Me.UtilityKey3.TabStop = False
        Me.UtilityKey3.Text = "Utilidad3"
        '
        'UtilityKey2
        '
        Me.UtilityKey2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey2.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey2.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey2.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey2.Location = New System.Drawing.Point(170, 15)
        Me.UtilityKey2.Name = "Utilidad2"
        Me.UtilityKey2.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey2.TabIndex = 0
        Me.UtilityKey2.TabStop = False
        Me.UtilityKey2.Text = "Utilidad2"
        '
        'UtilityKey1
        '
        Me.UtilityKey1.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey1.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey1.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey1.FontAlt = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey1.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey1.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey1.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey1.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey1.Location = New System.Drawing.Point(13, 15)
        Me.UtilityKey1.Name = "Utilidad1"
        Me.UtilityKey1.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey1.TabIndex = 0
        Me.UtilityKey1.TabStop = False
        Me.UtilityKey1.Text = "Utilidad1"
        '
        'UtilityKey28
        '
        Me.UtilityKey28.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey28.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey28.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey28.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey28.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey28.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey28.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey28.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey28.Location = New System.Drawing.Point(325, 290)
        Me.UtilityKey28.Name = "Utilidad28"
        Me.UtilityKey28.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey28.TabIndex = 0
        Me.UtilityKey28.TabStop = False
        Me.UtilityKey28.Text = "Utilidad28"
        '
        'UtilityKey27
        '
        Me.UtilityKey27.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey27.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey27.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey27.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey27.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey27.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey27.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey27.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey27.Location = New System.Drawing.Point(169, 290)
        Me.UtilityKey27.Name = "Utilidad27"
        Me.UtilityKey27.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey27.TabIndex = 0
        Me.UtilityKey27.TabStop = False
        Me.UtilityKey27.Text = "Utilidad27"
        '
        'UtilityKey26
        '
        Me.UtilityKey26.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey26.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey26.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey26.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey26.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey26.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey26.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey26.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey26.Location = New System.Drawing.Point(13, 290)
        Me.UtilityKey26.Name = "Utilidad26"
        Me.UtilityKey26.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey26.TabIndex = 0
        Me.UtilityKey26.TabStop = False
        Me.UtilityKey26.Text = "Utilidad26"
        '
        'UtilityKey25
        '
        Me.UtilityKey25.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey25.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey25.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey25.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey25.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey25.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey25.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey25.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey25.Location = New System.Drawing.Point(638, 235)
        Me.UtilityKey25.Name = "Utilidad25"
        Me.UtilityKey25.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey25.TabIndex = 0
        Me.UtilityKey25.TabStop = False
        Me.UtilityKey25.Text = "Utilidad25"
        '
        'UtilityKey30
        '
        Me.UtilityKey30.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey30.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey30.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey30.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey30.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey30.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey30.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey30.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey30.Location = New System.Drawing.Point(638, 290)
        Me.UtilityKey30.Name = "Utilidad30"
        Me.UtilityKey30.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey30.TabIndex = 0
        Me.UtilityKey30.TabStop = False
        Me.UtilityKey30.Text = "Utilidad30"
        '
        'UtilityKey29
        '
        Me.UtilityKey29.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey29.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey29.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey29.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey29.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey29.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey29.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey29.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey29.Location = New System.Drawing.Point(482, 290)
        Me.UtilityKey29.Name = "Utilidad29"
        Me.UtilityKey29.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey29.TabIndex = 0
        Me.UtilityKey29.TabStop = False
        Me.UtilityKey29.Text = "Utilidad29"
        '
        'UtilityKey35
        '
        Me.UtilityKey35.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey35.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey35.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey35.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey35.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey35.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey35.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey35.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey35.Location = New System.Drawing.Point(638, 345)
        Me.UtilityKey35.Name = "Utilidad35"
        Me.UtilityKey35.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey35.TabIndex = 0
        Me.UtilityKey35.TabStop = False
        Me.UtilityKey35.Text = "Utilidad35"
        '
        'UtilityKey34
        '
        Me.UtilityKey34.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey34.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey34.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey34.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey34.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey34.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey34.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey34.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey34.Location = New System.Drawing.Point(482, 345)
        Me.UtilityKey34.Name = "Utilidad34"
        Me.UtilityKey34.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey34.TabIndex = 0
        Me.UtilityKey34.TabStop = False
        Me.UtilityKey34.Text = "Utilidad34"
        '
        'UtilityKey33
        '
        Me.UtilityKey33.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey33.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey33.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey33.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey33.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey33.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey33.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey33.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey33.Location = New System.Drawing.Point(325, 345)
        Me.UtilityKey33.Name = "Utilidad33"
        Me.UtilityKey33.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey33.TabIndex = 0
        Me.UtilityKey33.TabStop = False
        Me.UtilityKey33.Text = "Utilidad33"
        '
        'UtilityKey32
        '
        Me.UtilityKey32.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey32.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey32.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey32.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey32.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey32.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey32.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey32.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey32.Location = New System.Drawing.Point(169, 345)
        Me.UtilityKey32.Name = "Utilidad32"
        Me.UtilityKey32.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey32.TabIndex = 0
        Me.UtilityKey32.TabStop = False
        Me.UtilityKey32.Text = "Utilidad32"
        '
        'UtilityKey31
        '
        Me.UtilityKey31.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey31.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey31.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey31.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey31.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey31.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey31.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey31.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey31.Location = New System.Drawing.Point(13, 345)
        Me.UtilityKey31.Name = "Utilidad31"
        Me.UtilityKey31.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey31.TabIndex = 0
        Me.UtilityKey31.TabStop = False
        Me.UtilityKey31.Text = "Utilidad31"
        '
        'UtilityKey40
        '
        Me.UtilityKey40.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey40.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey40.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey40.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey40.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey40.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey40.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey40.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey40.Location = New System.Drawing.Point(638, 400)
        Me.UtilityKey40.Name = "Utilidad40"
        Me.UtilityKey40.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey40.TabIndex = 0
        Me.UtilityKey40.TabStop = False
        Me.UtilityKey40.Text = "Utilidad40"
        '
        'UtilityKey39
        '
        Me.UtilityKey39.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey39.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey39.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey39.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey39.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey39.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey39.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey39.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey39.Location = New System.Drawing.Point(482, 400)
        Me.UtilityKey39.Name = "Utilidad39"
        Me.UtilityKey39.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey39.TabIndex = 0
        Me.UtilityKey39.TabStop = False
        Me.UtilityKey39.Text = "Utilidad39"
        '
        'UtilityKey38
        '
        Me.UtilityKey38.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey38.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey38.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey38.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey38.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey38.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey38.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey38.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey38.Location = New System.Drawing.Point(325, 400)
        Me.UtilityKey38.Name = "Utilidad38"
        Me.UtilityKey38.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey38.TabIndex = 0
        Me.UtilityKey38.TabStop = False
        Me.UtilityKey38.Text = "Utilidad38"
        '
        'UtilityKey37
        '
        Me.UtilityKey37.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey37.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey37.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey37.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey37.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey37.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey37.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey37.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey37.Location = New System.Drawing.Point(169, 400)
        Me.UtilityKey37.Name = "Utilidad37"
        Me.UtilityKey37.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey37.TabIndex = 0
        Me.UtilityKey37.TabStop = False
        Me.UtilityKey37.Text = "Utilidad37"
        '
        'UtilityKey36
        '
        Me.UtilityKey36.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UtilityKey36.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.UtilityKey36.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.UtilityKey36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey36.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilityKey36.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.UtilityKey36.Funcion = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey36.FuncionAlt = ModTiposTpv.FuncionesTpv.Vacia
        Me.UtilityKey36.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.UtilityKey36.Location = New System.Drawing.Point(13, 400)
        Me.UtilityKey36.Name = "Utilidad36"
        Me.UtilityKey36.Size = New System.Drawing.Size(141, 47)
        Me.UtilityKey36.TabIndex = 0
        Me.UtilityKey36.TabStop = False
        Me.UtilityKey36.Text = "Utilidad36"
        '
        'FormTpvUtilidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(819, 549)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvUtilidades"
        Me.ShowInTaskbar = False
        Me.Text = "UTILIDADES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents CancelButton As TellaNoBotonSinFoco
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents UtilityKey1 As zLaTecla
    Friend WithEvents UtilityKey2 As zLaTecla
    Friend WithEvents UtilityKey10 As zLaTecla
    Friend WithEvents UtilityKey9 As zLaTecla
    Friend WithEvents UtilityKey8 As zLaTecla
    Friend WithEvents UtilityKey7 As zLaTecla
    Friend WithEvents UtilityKey6 As zLaTecla
    Friend WithEvents UtilityKey5 As zLaTecla
    Friend WithEvents UtilityKey4 As zLaTecla
    Friend WithEvents UtilityKey3 As zLaTecla
    Friend WithEvents UtilityKey11 As zLaTecla
    Friend WithEvents UtilityKey15 As zLaTecla
    Friend WithEvents UtilityKey14 As zLaTecla
    Friend WithEvents UtilityKey13 As zLaTecla
    Friend WithEvents UtilityKey12 As zLaTecla
    Friend WithEvents UtilityKey20 As zLaTecla
    Friend WithEvents UtilityKey19 As zLaTecla
    Friend WithEvents UtilityKey18 As zLaTecla
    Friend WithEvents UtilityKey17 As zLaTecla
    Friend WithEvents UtilityKey16 As zLaTecla
    Friend WithEvents UtilityKey24 As zLaTecla
    Friend WithEvents UtilityKey23 As zLaTecla
    Friend WithEvents UtilityKey22 As zLaTecla
    Friend WithEvents UtilityKey21 As zLaTecla
    Friend WithEvents UtilityKey28 As zLaTecla
    Friend WithEvents UtilityKey27 As zLaTecla
    Friend WithEvents UtilityKey26 As zLaTecla
    Friend WithEvents UtilityKey25 As zLaTecla
    Friend WithEvents UtilityKey32 As zLaTecla
    Friend WithEvents UtilityKey31 As zLaTecla
    Friend WithEvents UtilityKey30 As zLaTecla
    Friend WithEvents UtilityKey29 As zLaTecla
    Friend WithEvents UtilityKey36 As zLaTecla
    Friend WithEvents UtilityKey35 As zLaTecla
    Friend WithEvents UtilityKey34 As zLaTecla
    Friend WithEvents UtilityKey33 As zLaTecla
    Friend WithEvents UtilityKey40 As zLaTecla
    Friend WithEvents UtilityKey39 As zLaTecla
    Friend WithEvents UtilityKey38 As zLaTecla
    Friend WithEvents UtilityKey37 As zLaTecla
End Class
