<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TransferenciaDePagoForm
    Inherits CapaUtil.FormBaseVisual
#Region "Código generado por el Diseñador de Windows Forms "

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaPago")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaPago")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ButtonAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonBorrar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonOpc7 = New Infragistics.Win.Misc.UltraButton()
        Me.ButtonSiguiente = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonOpc6 = New Infragistics.Win.Misc.UltraButton()
        Me.ButtonAnterior = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonOpc5 = New Infragistics.Win.Misc.UltraButton()
        Me.ButtonOpc4 = New Infragistics.Win.Misc.UltraButton()
        Me.ButtonOpc1 = New Infragistics.Win.Misc.UltraButton()
        Me.ButtonOpc3 = New Infragistics.Win.Misc.UltraButton()
        Me.ButtonOpc2 = New Infragistics.Win.Misc.UltraButton()
        Me.LabelPagosAnteriores = New System.Windows.Forms.Label()
        Me.PanelAnteriores = New System.Windows.Forms.Panel()
        Me.PanelFormasPago = New System.Windows.Forms.Panel()
        Me.Calculadora = New CapaUtil.zCalculadora()
        Me.PanelPagos = New System.Windows.Forms.Panel()
        Me.LabelFormaPagoTotalImporte = New CapaUtil.TellaNoLabelFormat()
        Me.LabelTotalDescripcion = New System.Windows.Forms.Label()
        Me.LabelNombreCliente = New System.Windows.Forms.Label()
        Me.LabelImportePuntos = New System.Windows.Forms.Label()
        Me.LabelPuntos = New System.Windows.Forms.Label()
        Me.PanelBotones = New System.Windows.Forms.Panel()
        Me.PanelTotal = New System.Windows.Forms.Panel()
        Me.GroupBoxTotal = New System.Windows.Forms.Panel()
        Me.LabelTotalImporteGrande = New CapaUtil.TellaNoLabelFormat()
        Me.LabelTotalDocumento = New System.Windows.Forms.Label()
        Me.TableLayoutPuntos = New System.Windows.Forms.TableLayoutPanel()
        Me.GridPagosNew = New CapaUtil.TellaNoGrid()
        Me.GridPagosOld = New CapaUtil.TellaNoGrid()
        Me.PanelPpal.SuspendLayout()
        Me.PanelAnteriores.SuspendLayout()
        Me.PanelFormasPago.SuspendLayout()
        Me.PanelPagos.SuspendLayout()
        Me.PanelBotones.SuspendLayout()
        Me.PanelTotal.SuspendLayout()
        Me.GroupBoxTotal.SuspendLayout()
        Me.TableLayoutPuntos.SuspendLayout()
        CType(Me.GridPagosNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPagosOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TableLayoutPuntos)
        Me.PanelPpal.Controls.Add(Me.PanelTotal)
        Me.PanelPpal.Controls.Add(Me.PanelBotones)
        Me.PanelPpal.Controls.Add(Me.PanelPagos)
        Me.PanelPpal.Controls.Add(Me.Calculadora)
        Me.PanelPpal.Controls.Add(Me.PanelFormasPago)
        Me.PanelPpal.Controls.Add(Me.PanelAnteriores)
        Me.PanelPpal.Size = New System.Drawing.Size(694, 629)
        '
        'ButtonAceptar
        '
        Me.ButtonAceptar.Appearance = Appearance17
        Me.ButtonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAceptar.ConHover = True
        Me.ButtonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAceptar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.ButtonAceptar.Image = Nothing
        Me.ButtonAceptar.Location = New System.Drawing.Point(63, 81)
        Me.ButtonAceptar.Name = "FuncionAceptar"
        Me.ButtonAceptar.PressedAppearance = Appearance17
        Me.ButtonAceptar.Size = New System.Drawing.Size(179, 30)
        Me.ButtonAceptar.TabIndex = 55
        Me.ButtonAceptar.Text = "Aceptar"
        Me.ButtonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Appearance = Appearance24
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(63, 9)
        Me.ButtonSalir.Name = "FuncionSalir"
        Me.ButtonSalir.PressedAppearance = Appearance24
        Me.ButtonSalir.Size = New System.Drawing.Size(179, 30)
        Me.ButtonSalir.TabIndex = 47
        Me.ButtonSalir.Text = "CANCELAR"
        Me.ButtonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonBorrar
        '
        Me.ButtonBorrar.Appearance = Appearance29
        Me.ButtonBorrar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBorrar.ConHover = True
        Me.ButtonBorrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBorrar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonBorrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBorrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.ButtonBorrar.Image = Nothing
        Me.ButtonBorrar.Location = New System.Drawing.Point(63, 45)
        Me.ButtonBorrar.Name = "FuncionBorrar"
        Me.ButtonBorrar.PressedAppearance = Appearance29
        Me.ButtonBorrar.Size = New System.Drawing.Size(179, 30)
        Me.ButtonBorrar.TabIndex = 54
        Me.ButtonBorrar.Text = "Borrar"
        Me.ButtonBorrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonBorrar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonOpc7
        '
        Me.ButtonOpc7.AcceptsFocus = False
        Appearance26.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ButtonOpc7.Appearance = Appearance26
        Me.ButtonOpc7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpc7.Location = New System.Drawing.Point(3, 325)
        Me.ButtonOpc7.Name = "Opc7"
        Me.ButtonOpc7.Size = New System.Drawing.Size(302, 45)
        Me.ButtonOpc7.TabIndex = 66
        Me.ButtonOpc7.Text = "UltraButton7"
        '
        'ButtonSiguiente
        '
        Me.ButtonSiguiente.Appearance = Appearance27
        Me.ButtonSiguiente.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSiguiente.ConHover = True
        Me.ButtonSiguiente.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSiguiente.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonSiguiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSiguiente.Icono = CapaRecursos.BotonNaranja.IconoBoton.siguiente
        Me.ButtonSiguiente.Image = Nothing
        Me.ButtonSiguiente.Location = New System.Drawing.Point(311, 327)
        Me.ButtonSiguiente.Name = "Siguiente"
        Me.ButtonSiguiente.PressedAppearance = Appearance27
        Me.ButtonSiguiente.Size = New System.Drawing.Size(47, 40)
        Me.ButtonSiguiente.TabIndex = 56
        Me.ButtonSiguiente.Text = Nothing
        Me.ButtonSiguiente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSiguiente.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'ButtonOpc6
        '
        Me.ButtonOpc6.AcceptsFocus = False
        Appearance42.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ButtonOpc6.Appearance = Appearance42
        Me.ButtonOpc6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpc6.Location = New System.Drawing.Point(3, 273)
        Me.ButtonOpc6.Name = "Opc6"
        Me.ButtonOpc6.Size = New System.Drawing.Size(302, 45)
        Me.ButtonOpc6.TabIndex = 65
        Me.ButtonOpc6.Text = "UltraButton6"
        '
        'ButtonAnterior
        '
        Me.ButtonAnterior.Appearance = Appearance36
        Me.ButtonAnterior.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAnterior.ConHover = True
        Me.ButtonAnterior.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAnterior.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonAnterior.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAnterior.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anterior
        Me.ButtonAnterior.Image = Nothing
        Me.ButtonAnterior.Location = New System.Drawing.Point(311, 15)
        Me.ButtonAnterior.Name = "Anterior"
        Me.ButtonAnterior.PressedAppearance = Appearance36
        Me.ButtonAnterior.Size = New System.Drawing.Size(47, 40)
        Me.ButtonAnterior.TabIndex = 55
        Me.ButtonAnterior.Text = Nothing
        Me.ButtonAnterior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonAnterior.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'ButtonOpc5
        '
        Me.ButtonOpc5.AcceptsFocus = False
        Appearance33.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ButtonOpc5.Appearance = Appearance33
        Me.ButtonOpc5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpc5.Location = New System.Drawing.Point(3, 221)
        Me.ButtonOpc5.Name = "Opc5"
        Me.ButtonOpc5.Size = New System.Drawing.Size(302, 45)
        Me.ButtonOpc5.TabIndex = 64
        Me.ButtonOpc5.Text = "UltraButton5"
        '
        'ButtonOpc4
        '
        Me.ButtonOpc4.AcceptsFocus = False
        Appearance32.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ButtonOpc4.Appearance = Appearance32
        Me.ButtonOpc4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpc4.Location = New System.Drawing.Point(3, 169)
        Me.ButtonOpc4.Name = "Opc4"
        Me.ButtonOpc4.Size = New System.Drawing.Size(302, 45)
        Me.ButtonOpc4.TabIndex = 63
        Me.ButtonOpc4.Text = "UltraButton4"
        '
        'ButtonOpc1
        '
        Me.ButtonOpc1.AcceptsFocus = False
        Appearance31.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ButtonOpc1.Appearance = Appearance31
        Me.ButtonOpc1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpc1.Location = New System.Drawing.Point(3, 13)
        Me.ButtonOpc1.Name = "Opc1"
        Me.ButtonOpc1.Size = New System.Drawing.Size(302, 45)
        Me.ButtonOpc1.TabIndex = 60
        Me.ButtonOpc1.Text = "NOMBRE DE CLIENTE DE EJEMPLO"
        '
        'ButtonOpc3
        '
        Me.ButtonOpc3.AcceptsFocus = False
        Appearance43.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ButtonOpc3.Appearance = Appearance43
        Me.ButtonOpc3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpc3.Location = New System.Drawing.Point(3, 117)
        Me.ButtonOpc3.Name = "Opc3"
        Me.ButtonOpc3.Size = New System.Drawing.Size(302, 45)
        Me.ButtonOpc3.TabIndex = 62
        Me.ButtonOpc3.Text = "UltraButton3"
        '
        'ButtonOpc2
        '
        Me.ButtonOpc2.AcceptsFocus = False
        Appearance44.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ButtonOpc2.Appearance = Appearance44
        Me.ButtonOpc2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpc2.Location = New System.Drawing.Point(3, 65)
        Me.ButtonOpc2.Name = "Opc2"
        Me.ButtonOpc2.Size = New System.Drawing.Size(302, 45)
        Me.ButtonOpc2.TabIndex = 61
        Me.ButtonOpc2.Text = "UltraButton2"
        '
        'LabelPagosAnteriores
        '
        Me.LabelPagosAnteriores.BackColor = System.Drawing.Color.Black
        Me.LabelPagosAnteriores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPagosAnteriores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagosAnteriores.ForeColor = System.Drawing.Color.White
        Me.LabelPagosAnteriores.Location = New System.Drawing.Point(8, 9)
        Me.LabelPagosAnteriores.Name = "Label1"
        Me.LabelPagosAnteriores.Size = New System.Drawing.Size(349, 20)
        Me.LabelPagosAnteriores.TabIndex = 19
        Me.LabelPagosAnteriores.Text = "Formas de Pago e Importes Anteriores"
        Me.LabelPagosAnteriores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAnteriores
        '
        Me.PanelAnteriores.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelAnteriores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAnteriores.Controls.Add(Me.GridPagosOld)
        Me.PanelAnteriores.Controls.Add(Me.LabelPagosAnteriores)
        Me.PanelAnteriores.Location = New System.Drawing.Point(6, 503)
        Me.PanelAnteriores.Name = "PanelAnteriores"
        Me.PanelAnteriores.Size = New System.Drawing.Size(366, 122)
        Me.PanelAnteriores.TabIndex = 65
        '
        'PanelFormasPago
        '
        Me.PanelFormasPago.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelFormasPago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFormasPago.Controls.Add(Me.ButtonOpc7)
        Me.PanelFormasPago.Controls.Add(Me.ButtonOpc1)
        Me.PanelFormasPago.Controls.Add(Me.ButtonSiguiente)
        Me.PanelFormasPago.Controls.Add(Me.ButtonOpc2)
        Me.PanelFormasPago.Controls.Add(Me.ButtonOpc6)
        Me.PanelFormasPago.Controls.Add(Me.ButtonOpc3)
        Me.PanelFormasPago.Controls.Add(Me.ButtonAnterior)
        Me.PanelFormasPago.Controls.Add(Me.ButtonOpc4)
        Me.PanelFormasPago.Controls.Add(Me.ButtonOpc5)
        Me.PanelFormasPago.Location = New System.Drawing.Point(6, 83)
        Me.PanelFormasPago.Name = "PanelFormasPago"
        Me.PanelFormasPago.Size = New System.Drawing.Size(366, 384)
        Me.PanelFormasPago.TabIndex = 66
        '
        'Calculadora
        '
        Me.Calculadora.AnguloGradienteTeclas = 40.0!
        Me.Calculadora.BackColor = System.Drawing.Color.White
        Me.Calculadora.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Calculadora.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculadora.BordeExternoTeclas = 3
        Me.Calculadora.BordeInternoTeclas = 2
        Me.Calculadora.BorderColor = System.Drawing.Color.Black
        Me.Calculadora.BorderRadius = 0
        Me.Calculadora.BorderSize = 1
        Me.Calculadora.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculadora.CerosALaIzquierda = False
        Me.Calculadora.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculadora.ColorTexto = System.Drawing.Color.Empty
        Me.Calculadora.EnabledTeclas = True
        Me.Calculadora.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculadora.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculadora.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculadora.LabCal = ""
        Me.Calculadora.Location = New System.Drawing.Point(381, 83)
        Me.Calculadora.MargenDer = 5
        Me.Calculadora.MargenInf = 5
        Me.Calculadora.MargenIzq = 5
        Me.Calculadora.MargenSup = 5
        Me.Calculadora.Name = "Calculadora"
        Me.Calculadora.PantallaHeight = 25
        Me.Calculadora.PantallaVisible = True
        Me.Calculadora.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculadora.RadioTeclas = 4
        Me.Calculadora.SeparacionVerBtn = 0
        Me.Calculadora.SeparacionVerPant = 5
        Me.Calculadora.SeperacionHorBtn = 0
        Me.Calculadora.Size = New System.Drawing.Size(307, 270)
        Me.Calculadora.TabIndex = 0
        Me.Calculadora.TabStop = False
        Me.Calculadora.TamanyoSombraTeclas = 2
        '
        'PanelPagos
        '
        Me.PanelPagos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPagos.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelPagos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelPagos.Controls.Add(Me.GridPagosNew)
        Me.PanelPagos.Controls.Add(Me.LabelFormaPagoTotalImporte)
        Me.PanelPagos.Controls.Add(Me.LabelTotalDescripcion)
        Me.PanelPagos.Location = New System.Drawing.Point(381, 359)
        Me.PanelPagos.Name = "PanelPagos"
        Me.PanelPagos.Size = New System.Drawing.Size(307, 108)
        Me.PanelPagos.TabIndex = 69
        '
        'LabelFormaPagoTotalImporte
        '
        Me.LabelFormaPagoTotalImporte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFormaPagoTotalImporte.BackColor = System.Drawing.Color.White
        Me.LabelFormaPagoTotalImporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormaPagoTotalImporte.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormaPagoTotalImporte.ForeColor = System.Drawing.Color.Black
        Me.LabelFormaPagoTotalImporte.Location = New System.Drawing.Point(212, 80)
        Me.LabelFormaPagoTotalImporte.Name = "LblFPTotalImp"
        Me.LabelFormaPagoTotalImporte.Size = New System.Drawing.Size(88, 20)
        Me.LabelFormaPagoTotalImporte.TabIndex = 25
        Me.LabelFormaPagoTotalImporte.Text = "12365836,00"
        Me.LabelFormaPagoTotalImporte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormaPagoTotalImporte.Value = New Decimal(New Integer() {12365836, 0, 0, 0})
        Me.LabelFormaPagoTotalImporte.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelFormaPagoTotalImporte.VerFechaLimite = New Date(CType(0, Long))
        '
        'LabelTotalDescripcion
        '
        Me.LabelTotalDescripcion.BackColor = System.Drawing.Color.White
        Me.LabelTotalDescripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTotalDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalDescripcion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTotalDescripcion.Location = New System.Drawing.Point(7, 80)
        Me.LabelTotalDescripcion.Name = "LblFPTotalDes"
        Me.LabelTotalDescripcion.Size = New System.Drawing.Size(199, 20)
        Me.LabelTotalDescripcion.TabIndex = 24
        Me.LabelTotalDescripcion.Text = "TOTAL"
        Me.LabelTotalDescripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNombreCliente
        '
        Me.LabelNombreCliente.BackColor = System.Drawing.Color.Transparent
        Me.LabelNombreCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNombreCliente.ForeColor = System.Drawing.Color.White
        Me.LabelNombreCliente.Location = New System.Drawing.Point(3, 0)
        Me.LabelNombreCliente.Name = "LblNomCli"
        Me.LabelNombreCliente.Size = New System.Drawing.Size(283, 24)
        Me.LabelNombreCliente.TabIndex = 61
        Me.LabelNombreCliente.Text = "CLIENTE DE PRUEBA"
        Me.LabelNombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelImportePuntos
        '
        Me.LabelImportePuntos.BackColor = System.Drawing.Color.Transparent
        Me.LabelImportePuntos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelImportePuntos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelImportePuntos.ForeColor = System.Drawing.Color.White
        Me.LabelImportePuntos.Location = New System.Drawing.Point(461, 0)
        Me.LabelImportePuntos.Name = "LblImpPts"
        Me.LabelImportePuntos.Size = New System.Drawing.Size(219, 24)
        Me.LabelImportePuntos.TabIndex = 63
        Me.LabelImportePuntos.Text = "IMPORTE PUNTOS: 325.25 EUROS"
        Me.LabelImportePuntos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPuntos
        '
        Me.LabelPuntos.BackColor = System.Drawing.Color.Transparent
        Me.LabelPuntos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelPuntos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPuntos.ForeColor = System.Drawing.Color.White
        Me.LabelPuntos.Location = New System.Drawing.Point(292, 0)
        Me.LabelPuntos.Name = "LblPts"
        Me.LabelPuntos.Size = New System.Drawing.Size(163, 24)
        Me.LabelPuntos.TabIndex = 62
        Me.LabelPuntos.Text = "TOTAL PUNTOS: 1563.52"
        Me.LabelPuntos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBotones
        '
        Me.PanelBotones.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelBotones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBotones.Controls.Add(Me.ButtonAceptar)
        Me.PanelBotones.Controls.Add(Me.ButtonSalir)
        Me.PanelBotones.Controls.Add(Me.ButtonBorrar)
        Me.PanelBotones.Location = New System.Drawing.Point(381, 503)
        Me.PanelBotones.Name = "PanelBotones"
        Me.PanelBotones.Size = New System.Drawing.Size(307, 122)
        Me.PanelBotones.TabIndex = 71
        '
        'PanelTotal
        '
        Me.PanelTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelTotal.BackColor = System.Drawing.Color.White
        Me.PanelTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTotal.Controls.Add(Me.GroupBoxTotal)
        Me.PanelTotal.Location = New System.Drawing.Point(6, 8)
        Me.PanelTotal.Name = "PanelTotal"
        Me.PanelTotal.Size = New System.Drawing.Size(682, 68)
        Me.PanelTotal.TabIndex = 72
        '
        'GroupBoxTotal
        '
        Me.GroupBoxTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTotal.BackColor = System.Drawing.Color.Navy
        Me.GroupBoxTotal.Controls.Add(Me.LabelTotalImporteGrande)
        Me.GroupBoxTotal.Controls.Add(Me.LabelTotalDocumento)
        Me.GroupBoxTotal.Location = New System.Drawing.Point(27, 3)
        Me.GroupBoxTotal.Name = "GroupBoxTotal"
        Me.GroupBoxTotal.Size = New System.Drawing.Size(626, 60)
        Me.GroupBoxTotal.TabIndex = 20
        '
        'LabelTotalImporteGrande
        '
        Me.LabelTotalImporteGrande.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTotalImporteGrande.BackColor = System.Drawing.Color.White
        Me.LabelTotalImporteGrande.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalImporteGrande.ForeColor = System.Drawing.Color.Blue
        Me.LabelTotalImporteGrande.Location = New System.Drawing.Point(422, 9)
        Me.LabelTotalImporteGrande.Name = "LblTotalImp"
        Me.LabelTotalImporteGrande.Size = New System.Drawing.Size(191, 44)
        Me.LabelTotalImporteGrande.TabIndex = 29
        Me.LabelTotalImporteGrande.Text = "98836,00 €"
        Me.LabelTotalImporteGrande.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelTotalImporteGrande.Value = New Decimal(New Integer() {9883600, 0, 0, 131072})
        Me.LabelTotalImporteGrande.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LabelTotalImporteGrande.VerFechaLimite = New Date(CType(0, Long))
        Me.LabelTotalImporteGrande.VerMoneda = True
        '
        'LabelTotalDocumento
        '
        Me.LabelTotalDocumento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTotalDocumento.BackColor = System.Drawing.Color.White
        Me.LabelTotalDocumento.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalDocumento.ForeColor = System.Drawing.Color.Blue
        Me.LabelTotalDocumento.Location = New System.Drawing.Point(12, 9)
        Me.LabelTotalDocumento.Name = "LblTotalDes"
        Me.LabelTotalDocumento.Size = New System.Drawing.Size(418, 44)
        Me.LabelTotalDocumento.TabIndex = 28
        Me.LabelTotalDocumento.Text = "TOTAL DOCUMENTO:"
        Me.LabelTotalDocumento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPuntos
        '
        Me.TableLayoutPuntos.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPuntos.ColumnCount = 3
        Me.TableLayoutPuntos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.39888!))
        Me.TableLayoutPuntos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.79109!))
        Me.TableLayoutPuntos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.86908!))
        Me.TableLayoutPuntos.Controls.Add(Me.LabelNombreCliente, 0, 0)
        Me.TableLayoutPuntos.Controls.Add(Me.LabelImportePuntos, 2, 0)
        Me.TableLayoutPuntos.Controls.Add(Me.LabelPuntos, 1, 0)
        Me.TableLayoutPuntos.Location = New System.Drawing.Point(6, 473)
        Me.TableLayoutPuntos.Name = "PanelPuntos"
        Me.TableLayoutPuntos.RowCount = 1
        Me.TableLayoutPuntos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPuntos.Size = New System.Drawing.Size(683, 24)
        Me.TableLayoutPuntos.TabIndex = 74
        '
        'GridPagosNew
        '
        Me.GridPagosNew.ArribaAbajo = False
        Me.GridPagosNew.AsignarLayoutEdicion = False
        Me.GridPagosNew.AsignarLayoutLectura = True
        Me.GridPagosNew.BloquearEdicion = True
        Appearance34.BackColor = System.Drawing.Color.White
        Me.GridPagosNew.DisplayLayout.Appearance = Appearance34
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12})
        UltraGridBand4.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand4.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand4.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand4.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand4.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand4.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand4.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand4.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand4.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand4.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        UltraGridBand4.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        UltraGridBand4.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand4.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        UltraGridBand4.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand4.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand4.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagosNew.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridPagosNew.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance28.BackColor = System.Drawing.Color.Lavender
        Appearance28.BackColor2 = System.Drawing.Color.SlateGray
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 9.0!
        Appearance28.ForeColor = System.Drawing.Color.Black
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridPagosNew.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.GridPagosNew.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance35.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridPagosNew.DisplayLayout.Override.RowAlternateAppearance = Appearance35
        Appearance37.BackColor = System.Drawing.Color.Lavender
        Appearance37.ForeColor = System.Drawing.Color.Black
        Me.GridPagosNew.DisplayLayout.Override.RowAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.Lavender
        Me.GridPagosNew.DisplayLayout.Override.RowSelectorAppearance = Appearance38
        Me.GridPagosNew.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance39.BackColor = System.Drawing.Color.SlateGray
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 9.0!
        Appearance39.ForeColor = System.Drawing.Color.White
        Me.GridPagosNew.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance39
        Me.GridPagosNew.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridPagosNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPagosNew.Location = New System.Drawing.Point(7, 5)
        Me.GridPagosNew.Name = "GridPagosNew"
        Me.GridPagosNew.Size = New System.Drawing.Size(293, 63)
        Me.GridPagosNew.TabIndex = 78
        '
        'GridPagosOld
        '
        Me.GridPagosOld.ArribaAbajo = False
        Me.GridPagosOld.AsignarLayoutEdicion = False
        Me.GridPagosOld.AsignarLayoutLectura = True
        Me.GridPagosOld.BloquearEdicion = True
        Appearance40.BackColor = System.Drawing.Color.White
        Me.GridPagosOld.DisplayLayout.Appearance = Appearance40
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14})
        UltraGridBand5.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand5.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand5.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand5.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand5.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand5.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand5.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        UltraGridBand5.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        UltraGridBand5.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand5.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        UltraGridBand5.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand5.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagosOld.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridPagosOld.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.SlateGray
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridPagosOld.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.GridPagosOld.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridPagosOld.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.GridPagosOld.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Me.GridPagosOld.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Me.GridPagosOld.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.GridPagosOld.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.GridPagosOld.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridPagosOld.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPagosOld.Location = New System.Drawing.Point(8, 37)
        Me.GridPagosOld.Name = "GridPagosOld"
        Me.GridPagosOld.Size = New System.Drawing.Size(349, 63)
        Me.GridPagosOld.TabIndex = 79
        '
        'FormTpvTransferenciaDePago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(694, 629)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(400, 180)
        Me.Name = "FormTpvTransferenciaDePago"
        Me.ShowInTaskbar = False
        Me.Text = "TRANSFERENCIA DE PAGO"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelAnteriores.ResumeLayout(False)
        Me.PanelFormasPago.ResumeLayout(False)
        Me.PanelPagos.ResumeLayout(False)
        Me.PanelBotones.ResumeLayout(False)
        Me.PanelTotal.ResumeLayout(False)
        Me.GroupBoxTotal.ResumeLayout(False)
        Me.TableLayoutPuntos.ResumeLayout(False)
        CType(Me.GridPagosNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPagosOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonBorrar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonAnterior As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonSiguiente As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonOpc1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ButtonOpc2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ButtonOpc3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ButtonOpc4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ButtonOpc5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ButtonOpc6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ButtonOpc7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ButtonAceptar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelPagosAnteriores As Label
    Friend WithEvents PanelAnteriores As Panel
    Friend WithEvents PanelFormasPago As Panel
    Friend WithEvents Calculadora As CapaUtil.zCalculadora
    Friend WithEvents PanelPagos As Panel
    Friend WithEvents LabelFormaPagoTotalImporte As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelTotalDescripcion As Label
    Friend WithEvents LabelNombreCliente As Label
    Friend WithEvents LabelImportePuntos As Label
    Friend WithEvents LabelPuntos As Label
    Friend WithEvents PanelBotones As Panel
    Friend WithEvents PanelTotal As Panel
    Friend WithEvents GroupBoxTotal As Panel
    Friend WithEvents LabelTotalImporteGrande As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelTotalDocumento As Label
    Friend WithEvents TableLayoutPuntos As TableLayoutPanel
#End Region
    Friend WithEvents GridPagosNew As CapaUtil.TellaNoGrid
    Friend WithEvents GridPagosOld As CapaUtil.TellaNoGrid
End Class
