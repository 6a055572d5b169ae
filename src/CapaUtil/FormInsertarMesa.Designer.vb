<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInsertarMesa
    Inherits System.Windows.Forms.Form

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
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TableLayoutPanelInsertar = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanelMesas = New System.Windows.Forms.FlowLayoutPanel()
        Me.Taula2 = New CapaUtil.Taula()
        Me.Taula8 = New CapaUtil.Taula()
        Me.Taula3 = New CapaUtil.Taula()
        Me.Taula1 = New CapaUtil.Taula()
        Me.Taula6 = New CapaUtil.Taula()
        Me.Taula7 = New CapaUtil.Taula()
        Me.Taula5 = New CapaUtil.Taula()
        Me.Taula11 = New CapaUtil.Taula()
        Me.Taula10 = New CapaUtil.Taula()
        Me.Taula9 = New CapaUtil.Taula()
        Me.Taula4 = New CapaUtil.Taula()
        Me.Taula12 = New CapaUtil.Taula()
        Me.FlowLayoutPanelBotonesInsertar = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetTamanyo = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelMesasAInsertar = New System.Windows.Forms.Label()
        Me.UltraMaskedEditNumMesas = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.ZBotonNumMesas = New System.Windows.Forms.Button()
        Me.ZBotonCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonPuntas = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonPlatos = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonDefinir = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonInsertarTaburete = New CapaUtil.TellaNoBotonSinFoco()
        Me.TableLayoutPanelInsertar.SuspendLayout()
        Me.FlowLayoutPanelMesas.SuspendLayout()
        Me.FlowLayoutPanelBotonesInsertar.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UltraOptionSetTamanyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelInsertar
        '
        Me.TableLayoutPanelInsertar.ColumnCount = 1
        Me.TableLayoutPanelInsertar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelInsertar.Controls.Add(Me.FlowLayoutPanelMesas, 0, 0)
        Me.TableLayoutPanelInsertar.Controls.Add(Me.FlowLayoutPanelBotonesInsertar, 0, 1)
        Me.TableLayoutPanelInsertar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelInsertar.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelInsertar.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelInsertar.MinimumSize = New System.Drawing.Size(200, 0)
        Me.TableLayoutPanelInsertar.Name = "TableLayoutPanelInsertar"
        Me.TableLayoutPanelInsertar.RowCount = 2
        Me.TableLayoutPanelInsertar.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelInsertar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanelInsertar.Size = New System.Drawing.Size(760, 582)
        Me.TableLayoutPanelInsertar.TabIndex = 16
        '
        'FlowLayoutPanelMesas
        '
        Me.FlowLayoutPanelMesas.AutoSize = True
        Me.FlowLayoutPanelMesas.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula2)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula8)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula3)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula1)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula6)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula7)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula5)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula11)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula10)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula9)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula4)
        Me.FlowLayoutPanelMesas.Controls.Add(Me.Taula12)
        Me.FlowLayoutPanelMesas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanelMesas.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanelMesas.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanelMesas.MinimumSize = New System.Drawing.Size(500, 0)
        Me.FlowLayoutPanelMesas.Name = "FlowLayoutPanelMesas"
        Me.FlowLayoutPanelMesas.Size = New System.Drawing.Size(760, 481)
        Me.FlowLayoutPanelMesas.TabIndex = 15
        '
        'Taula2
        '
        Me.Taula2.BackColor = System.Drawing.Color.Transparent
        Me.Taula2.Location = New System.Drawing.Point(3, 3)
        Me.Taula2.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula2.ModoEdicion = False
        Me.Taula2.Name = "Taula2"
        Me.Taula2.Size = New System.Drawing.Size(122, 122)
        Me.Taula2.TabIndex = 0
        Me.Taula2.Text = "Taula2"
        Me.Taula2.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula2.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula2.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula2.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula2.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula2.zComensales = 8
        Me.Taula2.zComensalesSentados = 0
        Me.Taula2.zComprobante = False
        Me.Taula2.zFacturada = False
        Me.Taula2.zForma = CapaUtil.Taula.enumForma.Redonda
        Me.Taula2.zMostrarComensalesSentados = False
        Me.Taula2.zMostrarNumero = False
        Me.Taula2.zMostrarPlatos = True
        Me.Taula2.zMostrarTiempoOcupacionMesa = False
        Me.Taula2.zNumero = 0
        Me.Taula2.zNumeroMesaPrincipal = 0
        Me.Taula2.zNumeroSalon = 0
        Me.Taula2.zOcupada = False
        Me.Taula2.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula2.zPuntas = False
        Me.Taula2.zReservada = False
        Me.Taula2.zSeleccion = False
        Me.Taula2.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula2.zTiempoOcupacion = Nothing
        '
        'Taula8
        '
        Me.Taula8.BackColor = System.Drawing.Color.Transparent
        Me.Taula8.Location = New System.Drawing.Point(131, 3)
        Me.Taula8.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula8.ModoEdicion = False
        Me.Taula8.Name = "Taula8"
        Me.Taula8.Size = New System.Drawing.Size(108, 108)
        Me.Taula8.TabIndex = 6
        Me.Taula8.Text = "Taula8"
        Me.Taula8.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula8.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula8.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula8.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula8.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula8.zComensales = 6
        Me.Taula8.zComensalesSentados = 0
        Me.Taula8.zComprobante = False
        Me.Taula8.zFacturada = False
        Me.Taula8.zForma = CapaUtil.Taula.enumForma.Redonda
        Me.Taula8.zMostrarComensalesSentados = False
        Me.Taula8.zMostrarNumero = False
        Me.Taula8.zMostrarPlatos = True
        Me.Taula8.zMostrarTiempoOcupacionMesa = False
        Me.Taula8.zNumero = 0
        Me.Taula8.zNumeroMesaPrincipal = 0
        Me.Taula8.zNumeroSalon = 0
        Me.Taula8.zOcupada = False
        Me.Taula8.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula8.zPuntas = False
        Me.Taula8.zReservada = False
        Me.Taula8.zSeleccion = False
        Me.Taula8.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula8.zTiempoOcupacion = Nothing
        '
        'Taula3
        '
        Me.Taula3.BackColor = System.Drawing.Color.Transparent
        Me.Taula3.Location = New System.Drawing.Point(245, 3)
        Me.Taula3.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula3.ModoEdicion = False
        Me.Taula3.Name = "Taula3"
        Me.Taula3.Size = New System.Drawing.Size(102, 102)
        Me.Taula3.TabIndex = 1
        Me.Taula3.Text = "Taula3"
        Me.Taula3.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula3.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula3.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula3.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula3.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula3.zComensales = 4
        Me.Taula3.zComensalesSentados = 0
        Me.Taula3.zComprobante = False
        Me.Taula3.zFacturada = False
        Me.Taula3.zForma = CapaUtil.Taula.enumForma.Redonda
        Me.Taula3.zMostrarComensalesSentados = False
        Me.Taula3.zMostrarNumero = False
        Me.Taula3.zMostrarPlatos = True
        Me.Taula3.zMostrarTiempoOcupacionMesa = False
        Me.Taula3.zNumero = 0
        Me.Taula3.zNumeroMesaPrincipal = 0
        Me.Taula3.zNumeroSalon = 0
        Me.Taula3.zOcupada = False
        Me.Taula3.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula3.zPuntas = False
        Me.Taula3.zReservada = False
        Me.Taula3.zSeleccion = False
        Me.Taula3.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula3.zTiempoOcupacion = Nothing
        '
        'Taula1
        '
        Me.Taula1.BackColor = System.Drawing.Color.Transparent
        Me.Taula1.Location = New System.Drawing.Point(353, 3)
        Me.Taula1.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula1.ModoEdicion = False
        Me.Taula1.Name = "Taula1"
        Me.Taula1.Size = New System.Drawing.Size(120, 153)
        Me.Taula1.TabIndex = 10
        Me.Taula1.Text = "Taula1"
        Me.Taula1.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula1.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula1.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula1.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula1.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula1.zComensales = 6
        Me.Taula1.zComensalesSentados = 0
        Me.Taula1.zComprobante = False
        Me.Taula1.zFacturada = False
        Me.Taula1.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula1.zMostrarComensalesSentados = False
        Me.Taula1.zMostrarNumero = False
        Me.Taula1.zMostrarPlatos = True
        Me.Taula1.zMostrarTiempoOcupacionMesa = False
        Me.Taula1.zNumero = 0
        Me.Taula1.zNumeroMesaPrincipal = 0
        Me.Taula1.zNumeroSalon = 0
        Me.Taula1.zOcupada = False
        Me.Taula1.zOrientacion = CapaUtil.Taula.enumOrientacion.Vertical
        Me.Taula1.zPuntas = True
        Me.Taula1.zReservada = False
        Me.Taula1.zSeleccion = False
        Me.Taula1.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula1.zTiempoOcupacion = Nothing
        '
        'Taula6
        '
        Me.Taula6.BackColor = System.Drawing.Color.Transparent
        Me.Taula6.Location = New System.Drawing.Point(479, 3)
        Me.Taula6.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula6.ModoEdicion = False
        Me.Taula6.Name = "Taula6"
        Me.Taula6.Size = New System.Drawing.Size(120, 188)
        Me.Taula6.TabIndex = 4
        Me.Taula6.Text = "Taula6"
        Me.Taula6.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula6.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula6.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula6.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula6.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula6.zComensales = 8
        Me.Taula6.zComensalesSentados = 0
        Me.Taula6.zComprobante = False
        Me.Taula6.zFacturada = False
        Me.Taula6.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula6.zMostrarComensalesSentados = False
        Me.Taula6.zMostrarNumero = False
        Me.Taula6.zMostrarPlatos = True
        Me.Taula6.zMostrarTiempoOcupacionMesa = False
        Me.Taula6.zNumero = 0
        Me.Taula6.zNumeroMesaPrincipal = 0
        Me.Taula6.zNumeroSalon = 0
        Me.Taula6.zOcupada = False
        Me.Taula6.zOrientacion = CapaUtil.Taula.enumOrientacion.Vertical
        Me.Taula6.zPuntas = True
        Me.Taula6.zReservada = False
        Me.Taula6.zSeleccion = False
        Me.Taula6.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula6.zTiempoOcupacion = Nothing
        '
        'Taula7
        '
        Me.Taula7.BackColor = System.Drawing.Color.Transparent
        Me.Taula7.Location = New System.Drawing.Point(605, 3)
        Me.Taula7.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula7.ModoEdicion = False
        Me.Taula7.Name = "Taula7"
        Me.Taula7.Size = New System.Drawing.Size(120, 223)
        Me.Taula7.TabIndex = 5
        Me.Taula7.Text = "Taula7"
        Me.Taula7.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula7.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula7.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula7.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula7.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula7.zComensales = 10
        Me.Taula7.zComensalesSentados = 0
        Me.Taula7.zComprobante = False
        Me.Taula7.zFacturada = False
        Me.Taula7.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula7.zMostrarComensalesSentados = False
        Me.Taula7.zMostrarNumero = False
        Me.Taula7.zMostrarPlatos = True
        Me.Taula7.zMostrarTiempoOcupacionMesa = False
        Me.Taula7.zNumero = 0
        Me.Taula7.zNumeroMesaPrincipal = 0
        Me.Taula7.zNumeroSalon = 0
        Me.Taula7.zOcupada = False
        Me.Taula7.zOrientacion = CapaUtil.Taula.enumOrientacion.Vertical
        Me.Taula7.zPuntas = True
        Me.Taula7.zReservada = False
        Me.Taula7.zSeleccion = False
        Me.Taula7.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula7.zTiempoOcupacion = Nothing
        '
        'Taula5
        '
        Me.Taula5.BackColor = System.Drawing.Color.Transparent
        Me.Taula5.Location = New System.Drawing.Point(3, 232)
        Me.Taula5.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula5.ModoEdicion = False
        Me.Taula5.Name = "Taula5"
        Me.Taula5.Size = New System.Drawing.Size(223, 120)
        Me.Taula5.TabIndex = 3
        Me.Taula5.Text = "Taula5"
        Me.Taula5.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula5.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula5.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula5.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula5.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula5.zComensales = 10
        Me.Taula5.zComensalesSentados = 0
        Me.Taula5.zComprobante = False
        Me.Taula5.zFacturada = False
        Me.Taula5.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula5.zMostrarComensalesSentados = False
        Me.Taula5.zMostrarNumero = False
        Me.Taula5.zMostrarPlatos = True
        Me.Taula5.zMostrarTiempoOcupacionMesa = False
        Me.Taula5.zNumero = 0
        Me.Taula5.zNumeroMesaPrincipal = 0
        Me.Taula5.zNumeroSalon = 0
        Me.Taula5.zOcupada = False
        Me.Taula5.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula5.zPuntas = True
        Me.Taula5.zReservada = False
        Me.Taula5.zSeleccion = False
        Me.Taula5.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula5.zTiempoOcupacion = Nothing
        '
        'Taula11
        '
        Me.Taula11.BackColor = System.Drawing.Color.Transparent
        Me.Taula11.Location = New System.Drawing.Point(232, 232)
        Me.Taula11.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula11.ModoEdicion = False
        Me.Taula11.Name = "Taula11"
        Me.Taula11.Size = New System.Drawing.Size(188, 120)
        Me.Taula11.TabIndex = 9
        Me.Taula11.Text = "Taula11"
        Me.Taula11.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula11.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula11.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula11.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula11.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula11.zComensales = 8
        Me.Taula11.zComensalesSentados = 0
        Me.Taula11.zComprobante = False
        Me.Taula11.zFacturada = False
        Me.Taula11.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula11.zMostrarComensalesSentados = False
        Me.Taula11.zMostrarNumero = False
        Me.Taula11.zMostrarPlatos = True
        Me.Taula11.zMostrarTiempoOcupacionMesa = False
        Me.Taula11.zNumero = 0
        Me.Taula11.zNumeroMesaPrincipal = 0
        Me.Taula11.zNumeroSalon = 0
        Me.Taula11.zOcupada = False
        Me.Taula11.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula11.zPuntas = True
        Me.Taula11.zReservada = False
        Me.Taula11.zSeleccion = False
        Me.Taula11.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula11.zTiempoOcupacion = Nothing
        '
        'Taula10
        '
        Me.Taula10.BackColor = System.Drawing.Color.Transparent
        Me.Taula10.Location = New System.Drawing.Point(426, 232)
        Me.Taula10.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula10.ModoEdicion = False
        Me.Taula10.Name = "Taula10"
        Me.Taula10.Size = New System.Drawing.Size(153, 120)
        Me.Taula10.TabIndex = 8
        Me.Taula10.Text = "Taula10"
        Me.Taula10.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula10.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula10.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula10.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula10.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula10.zComensales = 6
        Me.Taula10.zComensalesSentados = 0
        Me.Taula10.zComprobante = False
        Me.Taula10.zFacturada = False
        Me.Taula10.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula10.zMostrarComensalesSentados = False
        Me.Taula10.zMostrarNumero = False
        Me.Taula10.zMostrarPlatos = True
        Me.Taula10.zMostrarTiempoOcupacionMesa = False
        Me.Taula10.zNumero = 0
        Me.Taula10.zNumeroMesaPrincipal = 0
        Me.Taula10.zNumeroSalon = 0
        Me.Taula10.zOcupada = False
        Me.Taula10.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula10.zPuntas = True
        Me.Taula10.zReservada = False
        Me.Taula10.zSeleccion = False
        Me.Taula10.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula10.zTiempoOcupacion = Nothing
        '
        'Taula9
        '
        Me.Taula9.BackColor = System.Drawing.Color.Transparent
        Me.Taula9.Location = New System.Drawing.Point(585, 232)
        Me.Taula9.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula9.ModoEdicion = False
        Me.Taula9.Name = "Taula9"
        Me.Taula9.Size = New System.Drawing.Size(118, 120)
        Me.Taula9.TabIndex = 7
        Me.Taula9.Text = "Taula9"
        Me.Taula9.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula9.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula9.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula9.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula9.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula9.zComensales = 4
        Me.Taula9.zComensalesSentados = 0
        Me.Taula9.zComprobante = False
        Me.Taula9.zFacturada = False
        Me.Taula9.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula9.zMostrarComensalesSentados = False
        Me.Taula9.zMostrarNumero = False
        Me.Taula9.zMostrarPlatos = True
        Me.Taula9.zMostrarTiempoOcupacionMesa = False
        Me.Taula9.zNumero = 0
        Me.Taula9.zNumeroMesaPrincipal = 0
        Me.Taula9.zNumeroSalon = 0
        Me.Taula9.zOcupada = False
        Me.Taula9.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula9.zPuntas = True
        Me.Taula9.zReservada = False
        Me.Taula9.zSeleccion = False
        Me.Taula9.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula9.zTiempoOcupacion = Nothing
        '
        'Taula4
        '
        Me.Taula4.BackColor = System.Drawing.Color.Transparent
        Me.Taula4.Location = New System.Drawing.Point(3, 358)
        Me.Taula4.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula4.ModoEdicion = False
        Me.Taula4.Name = "Taula4"
        Me.Taula4.Size = New System.Drawing.Size(118, 120)
        Me.Taula4.TabIndex = 11
        Me.Taula4.Text = "Taula4"
        Me.Taula4.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula4.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula4.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula4.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula4.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula4.zComensales = 4
        Me.Taula4.zComensalesSentados = 0
        Me.Taula4.zComprobante = False
        Me.Taula4.zFacturada = False
        Me.Taula4.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula4.zMostrarComensalesSentados = False
        Me.Taula4.zMostrarNumero = False
        Me.Taula4.zMostrarPlatos = True
        Me.Taula4.zMostrarTiempoOcupacionMesa = False
        Me.Taula4.zNumero = 0
        Me.Taula4.zNumeroMesaPrincipal = 0
        Me.Taula4.zNumeroSalon = 0
        Me.Taula4.zOcupada = False
        Me.Taula4.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula4.zPuntas = True
        Me.Taula4.zReservada = False
        Me.Taula4.zSeleccion = False
        Me.Taula4.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula4.zTiempoOcupacion = Nothing
        '
        'Taula12
        '
        Me.Taula12.BackColor = System.Drawing.Color.Transparent
        Me.Taula12.Location = New System.Drawing.Point(127, 358)
        Me.Taula12.MinimumSize = New System.Drawing.Size(4, 4)
        Me.Taula12.ModoEdicion = False
        Me.Taula12.Name = "Taula12"
        Me.Taula12.Size = New System.Drawing.Size(120, 118)
        Me.Taula12.TabIndex = 12
        Me.Taula12.Text = "Taula12"
        Me.Taula12.zBorde = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Taula12.zColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Taula12.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula12.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula12.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula12.zComensales = 4
        Me.Taula12.zComensalesSentados = 0
        Me.Taula12.zComprobante = False
        Me.Taula12.zFacturada = False
        Me.Taula12.zForma = CapaUtil.Taula.enumForma.Rectangular
        Me.Taula12.zMostrarComensalesSentados = False
        Me.Taula12.zMostrarNumero = False
        Me.Taula12.zMostrarPlatos = True
        Me.Taula12.zMostrarTiempoOcupacionMesa = False
        Me.Taula12.zNumero = 0
        Me.Taula12.zNumeroMesaPrincipal = 0
        Me.Taula12.zNumeroSalon = 0
        Me.Taula12.zOcupada = False
        Me.Taula12.zOrientacion = CapaUtil.Taula.enumOrientacion.Vertical
        Me.Taula12.zPuntas = True
        Me.Taula12.zReservada = False
        Me.Taula12.zSeleccion = False
        Me.Taula12.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo3
        Me.Taula12.zTiempoOcupacion = Nothing
        '
        'FlowLayoutPanelBotonesInsertar
        '
        Me.FlowLayoutPanelBotonesInsertar.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.FlowLayoutPanelBotonesInsertar.Controls.Add(Me.GroupBox1)
        Me.FlowLayoutPanelBotonesInsertar.Controls.Add(Me.GroupBox2)
        Me.FlowLayoutPanelBotonesInsertar.Controls.Add(Me.ZBotonCancelar)
        Me.FlowLayoutPanelBotonesInsertar.Controls.Add(Me.ZBotonPuntas)
        Me.FlowLayoutPanelBotonesInsertar.Controls.Add(Me.ZBotonPlatos)
        Me.FlowLayoutPanelBotonesInsertar.Controls.Add(Me.ZBotonDefinir)
        Me.FlowLayoutPanelBotonesInsertar.Controls.Add(Me.ZBotonInsertarTaburete)
        Me.FlowLayoutPanelBotonesInsertar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanelBotonesInsertar.Location = New System.Drawing.Point(0, 481)
        Me.FlowLayoutPanelBotonesInsertar.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanelBotonesInsertar.Name = "FlowLayoutPanelBotonesInsertar"
        Me.FlowLayoutPanelBotonesInsertar.Size = New System.Drawing.Size(760, 101)
        Me.FlowLayoutPanelBotonesInsertar.TabIndex = 16
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UltraOptionSetTamanyo)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(255, 44)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TAMAÑO"
        '
        'UltraOptionSetTamanyo
        '
        Appearance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UltraOptionSetTamanyo.Appearance = Appearance30
        Me.UltraOptionSetTamanyo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetTamanyo.CheckedIndex = 0
        Me.UltraOptionSetTamanyo.ItemAppearance = Appearance31
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "GRANDES"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "MEDIANAS"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "PEQUEÑAS"
        Me.UltraOptionSetTamanyo.Items.Add(ValueListItem1)
        Me.UltraOptionSetTamanyo.Items.Add(ValueListItem2)
        Me.UltraOptionSetTamanyo.Items.Add(ValueListItem3)
        Me.UltraOptionSetTamanyo.Location = New System.Drawing.Point(6, 17)
        Me.UltraOptionSetTamanyo.Name = "UltraOptionSetTamanyo"
        Me.UltraOptionSetTamanyo.Size = New System.Drawing.Size(243, 22)
        Me.UltraOptionSetTamanyo.TabIndex = 17
        Me.UltraOptionSetTamanyo.Text = "GRANDES"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelMesasAInsertar)
        Me.GroupBox2.Controls.Add(Me.UltraMaskedEditNumMesas)
        Me.GroupBox2.Controls.Add(Me.ZBotonNumMesas)
        Me.FlowLayoutPanelBotonesInsertar.SetFlowBreak(Me.GroupBox2, True)
        Me.GroupBox2.Location = New System.Drawing.Point(264, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 44)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        '
        'LabelMesasAInsertar
        '
        Me.LabelMesasAInsertar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelMesasAInsertar.AutoSize = True
        Me.LabelMesasAInsertar.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelMesasAInsertar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMesasAInsertar.Location = New System.Drawing.Point(32, 19)
        Me.LabelMesasAInsertar.Name = "LabelMesasAInsertar"
        Me.LabelMesasAInsertar.Size = New System.Drawing.Size(85, 13)
        Me.LabelMesasAInsertar.TabIndex = 34
        Me.LabelMesasAInsertar.Text = "Mesas a Insertar"
        '
        'UltraMaskedEditNumMesas
        '
        Me.UltraMaskedEditNumMesas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UltraMaskedEditNumMesas.AutoSize = False
        Me.UltraMaskedEditNumMesas.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Integer
        Me.UltraMaskedEditNumMesas.InputMask = "nn"
        Me.UltraMaskedEditNumMesas.Location = New System.Drawing.Point(170, 12)
        Me.UltraMaskedEditNumMesas.Margin = New System.Windows.Forms.Padding(5)
        Me.UltraMaskedEditNumMesas.MaxValue = CType(99, Short)
        Me.UltraMaskedEditNumMesas.MinValue = CType(1, Short)
        Me.UltraMaskedEditNumMesas.Name = "UltraMaskedEditNumMesas"
        Me.UltraMaskedEditNumMesas.Nullable = False
        Me.UltraMaskedEditNumMesas.Size = New System.Drawing.Size(24, 27)
        Me.UltraMaskedEditNumMesas.TabIndex = 32
        Me.UltraMaskedEditNumMesas.Text = "1"
        '
        'ZBotonNumMesas
        '
        Me.ZBotonNumMesas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ZBotonNumMesas.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonNumMesas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonNumMesas.Location = New System.Drawing.Point(204, 12)
        Me.ZBotonNumMesas.Margin = New System.Windows.Forms.Padding(5)
        Me.ZBotonNumMesas.Name = "ZBotonNumMesas"
        Me.ZBotonNumMesas.Size = New System.Drawing.Size(52, 27)
        Me.ZBotonNumMesas.TabIndex = 33
        Me.ZBotonNumMesas.Text = ". . ."
        Me.ZBotonNumMesas.UseVisualStyleBackColor = True
        '
        'ZBotonCancelar
        '
        Me.ZBotonCancelar.Appearance = Appearance1
        Me.ZBotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCancelar.ConHover = True
        Me.ZBotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ZBotonCancelar.Image = Nothing
        Me.ZBotonCancelar.Location = New System.Drawing.Point(3, 56)
        Me.ZBotonCancelar.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.ZBotonCancelar.Name = "ZBotonCancelar"
        Me.ZBotonCancelar.PressedAppearance = Appearance1
        Me.ZBotonCancelar.Size = New System.Drawing.Size(108, 39)
        Me.ZBotonCancelar.TabIndex = 22
        Me.ZBotonCancelar.Text = "CANCELAR"
        Me.ZBotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonPuntas
        '
        Me.ZBotonPuntas.Appearance = Appearance2
        Me.ZBotonPuntas.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonPuntas.ConHover = True
        Me.ZBotonPuntas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonPuntas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonPuntas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ZBotonPuntas.Image = Nothing
        Me.ZBotonPuntas.Location = New System.Drawing.Point(117, 56)
        Me.ZBotonPuntas.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.ZBotonPuntas.Name = "ZBotonPuntas"
        Me.ZBotonPuntas.PressedAppearance = Appearance2
        Me.ZBotonPuntas.Size = New System.Drawing.Size(83, 39)
        Me.ZBotonPuntas.TabIndex = 19
        Me.ZBotonPuntas.Text = "PUNTAS"
        Me.ZBotonPuntas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonPuntas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonPlatos
        '
        Me.ZBotonPlatos.Appearance = Appearance3
        Me.ZBotonPlatos.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonPlatos.ConHover = True
        Me.ZBotonPlatos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonPlatos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonPlatos.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ZBotonPlatos.Image = Nothing
        Me.ZBotonPlatos.Location = New System.Drawing.Point(206, 56)
        Me.ZBotonPlatos.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.ZBotonPlatos.Name = "ZBotonPlatos"
        Me.ZBotonPlatos.PressedAppearance = Appearance3
        Me.ZBotonPlatos.Size = New System.Drawing.Size(83, 39)
        Me.ZBotonPlatos.TabIndex = 20
        Me.ZBotonPlatos.Text = "PLATOS"
        Me.ZBotonPlatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonPlatos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonDefinir
        '
        Me.ZBotonDefinir.Appearance = Appearance4
        Me.ZBotonDefinir.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonDefinir.ConHover = True
        Me.ZBotonDefinir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonDefinir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonDefinir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ZBotonDefinir.Image = Nothing
        Me.ZBotonDefinir.Location = New System.Drawing.Point(295, 56)
        Me.ZBotonDefinir.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.ZBotonDefinir.Name = "ZBotonDefinir"
        Me.ZBotonDefinir.PressedAppearance = Appearance4
        Me.ZBotonDefinir.Size = New System.Drawing.Size(83, 39)
        Me.ZBotonDefinir.TabIndex = 21
        Me.ZBotonDefinir.Text = "DEFINIR"
        Me.ZBotonDefinir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonDefinir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonInsertarTaburete
        '
        Me.ZBotonInsertarTaburete.Appearance = Appearance5
        Me.ZBotonInsertarTaburete.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonInsertarTaburete.ConHover = True
        Me.ZBotonInsertarTaburete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonInsertarTaburete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonInsertarTaburete.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ZBotonInsertarTaburete.Image = Nothing
        Me.ZBotonInsertarTaburete.Location = New System.Drawing.Point(384, 56)
        Me.ZBotonInsertarTaburete.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.ZBotonInsertarTaburete.Name = "ZBotonInsertarTaburete"
        Me.ZBotonInsertarTaburete.PressedAppearance = Appearance5
        Me.ZBotonInsertarTaburete.Size = New System.Drawing.Size(89, 39)
        Me.ZBotonInsertarTaburete.TabIndex = 23
        Me.ZBotonInsertarTaburete.Text = "TABURETE"
        Me.ZBotonInsertarTaburete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonInsertarTaburete.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormInsertarMesa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 582)
        Me.Controls.Add(Me.TableLayoutPanelInsertar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormInsertarMesa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormInsertarMesa"
        Me.TableLayoutPanelInsertar.ResumeLayout(False)
        Me.TableLayoutPanelInsertar.PerformLayout()
        Me.FlowLayoutPanelMesas.ResumeLayout(False)
        Me.FlowLayoutPanelBotonesInsertar.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UltraOptionSetTamanyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanelInsertar As TableLayoutPanel
    Friend WithEvents FlowLayoutPanelMesas As FlowLayoutPanel
    Friend WithEvents Taula2 As Taula
    Friend WithEvents Taula8 As Taula
    Friend WithEvents Taula3 As Taula
    Friend WithEvents Taula1 As Taula
    Friend WithEvents Taula6 As Taula
    Friend WithEvents Taula7 As Taula
    Friend WithEvents Taula5 As Taula
    Friend WithEvents Taula11 As Taula
    Friend WithEvents Taula10 As Taula
    Friend WithEvents Taula9 As Taula
    Friend WithEvents Taula4 As Taula
    Friend WithEvents Taula12 As Taula
    Friend WithEvents FlowLayoutPanelBotonesInsertar As FlowLayoutPanel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents UltraOptionSetTamanyo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ZBotonPuntas As TellaNoBotonSinFoco
    Friend WithEvents ZBotonPlatos As TellaNoBotonSinFoco
    Friend WithEvents ZBotonDefinir As TellaNoBotonSinFoco
    Friend WithEvents ZBotonCancelar As TellaNoBotonSinFoco
    Public WithEvents ZBotonInsertarTaburete As TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LabelMesasAInsertar As Label
    Friend WithEvents UltraMaskedEditNumMesas As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents ZBotonNumMesas As Button
End Class
