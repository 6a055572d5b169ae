<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zTecladoTactil
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If Not Me.disposedValue Then
                zLiberarRecursos()
            End If
            Me.disposedValue = True
            If disposing AndAlso Not components Is Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    ''' <summary>
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TableLayoutPpal = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutTeclado = New System.Windows.Forms.TableLayoutPanel()
        Me.ZLaTecla6 = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaMover = New CapaUtil.zTeclaBase()
        Me.ZLaTecla54 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla55 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla56 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla58 = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaCursorIzquierda = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaCursorAbajo = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaCursorDerecha = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaBorrarEnTeclado = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaShiftIzq = New CapaUtil.zTeclaBase()
        Me.ZLaTecla42 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla43 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla44 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla45 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla46 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla47 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla48 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla49 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla50 = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaCursorArriba = New CapaUtil.zTeclaBase()
        Me.ZLaTecla40 = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaBlockMay = New CapaUtil.zTeclaBase()
        Me.ZLaTecla30 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla31 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla32 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla33 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla34 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla35 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla36 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla37 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla38 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla39 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla16 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla17 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla18 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla19 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla20 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla21 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla22 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla23 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla24 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla25 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla26 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla3 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla11 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla13 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla12 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla10 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla9 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla8 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla7 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla5 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla4 = New CapaUtil.zTeclaBase()
        Me.ZLaTecla100 = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaEnter = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaTabulador = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaESC = New CapaUtil.zTeclaBase()
        Me.ZLaTeclaShiftDer = New CapaUtil.zTeclaBase()
        Me.ZLaTecla2 = New CapaUtil.zTeclaBase()
        Me.LabelDescripcion = New System.Windows.Forms.Label()
        Me.TableLayoutTexto = New System.Windows.Forms.TableLayoutPanel()
        Me.ZLaTeclaAceptar = New CapaUtil.zTeclaBase()
        Me.UltraTextEditorTexto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ZLaTeclaCancelar = New CapaUtil.zTeclaBase()
        Me.TableLayoutPpal.SuspendLayout()
        Me.TableLayoutTeclado.SuspendLayout()
        Me.TableLayoutTexto.SuspendLayout()
        CType(Me.UltraTextEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPpal
        '
        Me.TableLayoutPpal.ColumnCount = 1
        Me.TableLayoutPpal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPpal.Controls.Add(Me.TableLayoutTeclado, 0, 2)
        Me.TableLayoutPpal.Controls.Add(Me.LabelDescripcion, 0, 0)
        Me.TableLayoutPpal.Controls.Add(Me.TableLayoutTexto, 0, 1)
        Me.TableLayoutPpal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPpal.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPpal.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPpal.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPpal.Name = "TableLayoutPpal"
        Me.TableLayoutPpal.RowCount = 3
        Me.TableLayoutPpal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.94!))
        Me.TableLayoutPpal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.94!))
        Me.TableLayoutPpal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 78.12!))
        Me.TableLayoutPpal.Size = New System.Drawing.Size(700, 320)
        Me.TableLayoutPpal.TabIndex = 0
        '
        'TableLayoutTeclado
        '
        Me.TableLayoutTeclado.ColumnCount = 28
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.57!))
        Me.TableLayoutTeclado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.61!))
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla6, 10, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaMover, 0, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla54, 2, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla55, 4, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla56, 6, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla58, 8, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaCursorIzquierda, 19, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaCursorAbajo, 21, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaCursorDerecha, 23, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaBorrarEnTeclado, 25, 4)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaShiftIzq, 0, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla42, 3, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla43, 5, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla44, 7, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla45, 9, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla46, 11, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla47, 13, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla48, 15, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla49, 17, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla50, 19, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaCursorArriba, 21, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla40, 24, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaBlockMay, 0, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla30, 4, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla31, 6, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla32, 8, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla33, 10, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla34, 12, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla35, 14, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla36, 16, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla37, 18, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla38, 20, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla39, 22, 2)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla16, 3, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla17, 5, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla18, 7, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla19, 9, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla20, 11, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla21, 13, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla22, 15, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla23, 17, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla24, 19, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla25, 21, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla26, 23, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla3, 20, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla11, 22, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla13, 24, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla12, 4, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla10, 18, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla9, 16, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla8, 14, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla7, 12, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla5, 8, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla4, 6, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla100, 25, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaEnter, 26, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaTabulador, 0, 1)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaESC, 0, 0)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTeclaShiftDer, 23, 3)
        Me.TableLayoutTeclado.Controls.Add(Me.ZLaTecla2, 2, 0)
        Me.TableLayoutTeclado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutTeclado.Location = New System.Drawing.Point(0, 70)
        Me.TableLayoutTeclado.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutTeclado.Name = "TableLayoutTeclado"
        Me.TableLayoutTeclado.RowCount = 5
        Me.TableLayoutTeclado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutTeclado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutTeclado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutTeclado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutTeclado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutTeclado.Size = New System.Drawing.Size(700, 250)
        Me.TableLayoutTeclado.TabIndex = 0
        '
        'ZLaTecla6
        '
        Me.ZLaTecla6.AutoTextSize = True
        Me.ZLaTecla6.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla6, 2)
        Me.ZLaTecla6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla6.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla6.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla6.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla6.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla6.Funcion = zModTiposTPV.FuncionesTecla.Tecla5
        Me.ZLaTecla6.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaPorcentaje
        Me.ZLaTecla6.Location = New System.Drawing.Point(240, 0)
        Me.ZLaTecla6.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla6.Name = "ZLaTecla6"
        Me.ZLaTecla6.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla6.TabIndex = 0
        Me.ZLaTecla6.TabStop = False
        Me.ZLaTecla6.Text = "ZLaTecla6"
        Me.ZLaTecla6.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTeclaMover
        '
        Me.ZLaTeclaMover.AutoTextSize = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaMover, 2)
        Me.ZLaTeclaMover.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaMover.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaMover.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaMover.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaMover.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaMover.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaMover.Funcion = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaMover.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaMover.Location = New System.Drawing.Point(0, 200)
        Me.ZLaTeclaMover.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaMover.Name = "ZLaTeclaMover"
        Me.ZLaTeclaMover.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTeclaMover.TabIndex = 0
        Me.ZLaTeclaMover.TabStop = False
        Me.ZLaTeclaMover.Text = "MOV"
        Me.ZLaTeclaMover.TextoCadenaLimite = "MOVM"
        '
        'ZLaTecla54
        '
        Me.ZLaTecla54.AutoTextSize = True
        Me.ZLaTecla54.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla54, 2)
        Me.ZLaTecla54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla54.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla54.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla54.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla54.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla54.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla54.Funcion = zModTiposTPV.FuncionesTecla.TeclaComa
        Me.ZLaTecla54.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaPuntoComa
        Me.ZLaTecla54.Location = New System.Drawing.Point(48, 200)
        Me.ZLaTecla54.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla54.Name = "ZLaTecla54"
        Me.ZLaTecla54.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla54.TabIndex = 0
        Me.ZLaTecla54.TabStop = False
        Me.ZLaTecla54.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla55
        '
        Me.ZLaTecla55.AutoTextSize = True
        Me.ZLaTecla55.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla55, 2)
        Me.ZLaTecla55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla55.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla55.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla55.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla55.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla55.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla55.Funcion = zModTiposTPV.FuncionesTecla.TeclaPunto
        Me.ZLaTecla55.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaDosPuntos
        Me.ZLaTecla55.Location = New System.Drawing.Point(96, 200)
        Me.ZLaTecla55.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla55.Name = "ZLaTecla55"
        Me.ZLaTecla55.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla55.TabIndex = 0
        Me.ZLaTecla55.TabStop = False
        Me.ZLaTecla55.Text = "ZLaTecla55"
        Me.ZLaTecla55.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla56
        '
        Me.ZLaTecla56.AutoTextSize = True
        Me.ZLaTecla56.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla56, 2)
        Me.ZLaTecla56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla56.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla56.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla56.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla56.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla56.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla56.Funcion = zModTiposTPV.FuncionesTecla.TeclaContrabarra
        Me.ZLaTecla56.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaArroba
        Me.ZLaTecla56.Location = New System.Drawing.Point(144, 200)
        Me.ZLaTecla56.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla56.Name = "ZLaTecla56"
        Me.ZLaTecla56.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla56.TabIndex = 0
        Me.ZLaTecla56.TabStop = False
        Me.ZLaTecla56.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla58
        '
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla58, 11)
        Me.ZLaTecla58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla58.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla58.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTecla58.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla58.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla58.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla58.Funcion = zModTiposTPV.FuncionesTecla.TeclaEspacio
        Me.ZLaTecla58.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla58.Location = New System.Drawing.Point(192, 200)
        Me.ZLaTecla58.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla58.Name = "ZLaTecla58"
        Me.ZLaTecla58.Size = New System.Drawing.Size(264, 50)
        Me.ZLaTecla58.TabIndex = 0
        Me.ZLaTecla58.TabStop = False
        '
        'ZLaTeclaCursorIzquierda
        '
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaCursorIzquierda, 2)
        Me.ZLaTeclaCursorIzquierda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaCursorIzquierda.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaCursorIzquierda.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTeclaCursorIzquierda.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaCursorIzquierda.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaCursorIzquierda.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaCursorIzquierda.Funcion = zModTiposTPV.FuncionesTecla.CursorLeft
        Me.ZLaTeclaCursorIzquierda.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaCursorIzquierda.Location = New System.Drawing.Point(456, 200)
        Me.ZLaTeclaCursorIzquierda.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaCursorIzquierda.Name = "ZLaTeclaCursorIzquierda"
        Me.ZLaTeclaCursorIzquierda.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTeclaCursorIzquierda.TabIndex = 0
        Me.ZLaTeclaCursorIzquierda.TabStop = False
        '
        'ZLaTeclaCursorAbajo
        '
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaCursorAbajo, 2)
        Me.ZLaTeclaCursorAbajo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaCursorAbajo.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaCursorAbajo.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTeclaCursorAbajo.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaCursorAbajo.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaCursorAbajo.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaCursorAbajo.Funcion = zModTiposTPV.FuncionesTecla.CursorDown
        Me.ZLaTeclaCursorAbajo.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaCursorAbajo.Location = New System.Drawing.Point(504, 200)
        Me.ZLaTeclaCursorAbajo.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaCursorAbajo.Name = "ZLaTeclaCursorAbajo"
        Me.ZLaTeclaCursorAbajo.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTeclaCursorAbajo.TabIndex = 0
        Me.ZLaTeclaCursorAbajo.TabStop = False
        Me.ZLaTeclaCursorAbajo.Text = "ZLaTecla60"
        '
        'ZLaTeclaCursorDerecha
        '
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaCursorDerecha, 2)
        Me.ZLaTeclaCursorDerecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaCursorDerecha.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaCursorDerecha.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTeclaCursorDerecha.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaCursorDerecha.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaCursorDerecha.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaCursorDerecha.Funcion = zModTiposTPV.FuncionesTecla.CursorRight
        Me.ZLaTeclaCursorDerecha.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaCursorDerecha.Location = New System.Drawing.Point(552, 200)
        Me.ZLaTeclaCursorDerecha.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaCursorDerecha.Name = "ZLaTeclaCursorDerecha"
        Me.ZLaTeclaCursorDerecha.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTeclaCursorDerecha.TabIndex = 0
        Me.ZLaTeclaCursorDerecha.TabStop = False
        Me.ZLaTeclaCursorDerecha.Text = "ZLaTecla61"
        '
        'ZLaTeclaBorrarEnTeclado
        '
        Me.ZLaTeclaBorrarEnTeclado.AutoTextSize = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaBorrarEnTeclado, 3)
        Me.ZLaTeclaBorrarEnTeclado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaBorrarEnTeclado.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaBorrarEnTeclado.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaBorrarEnTeclado.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaBorrarEnTeclado.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaBorrarEnTeclado.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaBorrarEnTeclado.Funcion = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaBorrarEnTeclado.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaBorrarEnTeclado.Location = New System.Drawing.Point(600, 200)
        Me.ZLaTeclaBorrarEnTeclado.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaBorrarEnTeclado.Name = "ZLaTeclaBorrarEnTeclado"
        Me.ZLaTeclaBorrarEnTeclado.Size = New System.Drawing.Size(100, 50)
        Me.ZLaTeclaBorrarEnTeclado.TabIndex = 0
        Me.ZLaTeclaBorrarEnTeclado.TabStop = False
        Me.ZLaTeclaBorrarEnTeclado.Text = "Borrar"
        Me.ZLaTeclaBorrarEnTeclado.TextoCadenaLimite = "BORRAR"
        '
        'ZLaTeclaShiftIzq
        '
        Me.ZLaTeclaShiftIzq.AutoTextSize = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaShiftIzq, 3)
        Me.ZLaTeclaShiftIzq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaShiftIzq.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaShiftIzq.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaShiftIzq.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaShiftIzq.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaShiftIzq.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaShiftIzq.Funcion = zModTiposTPV.FuncionesTecla.Shift
        Me.ZLaTeclaShiftIzq.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaShiftIzq.Location = New System.Drawing.Point(0, 150)
        Me.ZLaTeclaShiftIzq.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaShiftIzq.Name = "ZLaTeclaShiftIzq"
        Me.ZLaTeclaShiftIzq.PulsacionFija = True
        Me.ZLaTeclaShiftIzq.Size = New System.Drawing.Size(72, 50)
        Me.ZLaTeclaShiftIzq.TabIndex = 0
        Me.ZLaTeclaShiftIzq.TabStop = False
        Me.ZLaTeclaShiftIzq.Text = "Shift"
        Me.ZLaTeclaShiftIzq.TextoCadenaLimite = "SHIFT"
        '
        'ZLaTecla42
        '
        Me.ZLaTecla42.AutoTextSize = True
        Me.ZLaTecla42.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla42, 2)
        Me.ZLaTecla42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla42.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla42.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla42.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla42.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla42.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla42.Funcion = zModTiposTPV.FuncionesTecla.TeclaMenorQue
        Me.ZLaTecla42.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaMayorQue
        Me.ZLaTecla42.Location = New System.Drawing.Point(72, 150)
        Me.ZLaTecla42.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla42.Name = "ZLaTecla42"
        Me.ZLaTecla42.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla42.TabIndex = 0
        Me.ZLaTecla42.TabStop = False
        Me.ZLaTecla42.Text = "ZLaTecla42"
        Me.ZLaTecla42.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla43
        '
        Me.ZLaTecla43.AutoTextSize = True
        Me.ZLaTecla43.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla43, 2)
        Me.ZLaTecla43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla43.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla43.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla43.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla43.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla43.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla43.Funcion = zModTiposTPV.FuncionesTecla.TeclaZMay
        Me.ZLaTecla43.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla43.Location = New System.Drawing.Point(120, 150)
        Me.ZLaTecla43.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla43.Name = "ZLaTecla43"
        Me.ZLaTecla43.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla43.TabIndex = 0
        Me.ZLaTecla43.TabStop = False
        Me.ZLaTecla43.Text = "ZLaTecla43"
        Me.ZLaTecla43.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla44
        '
        Me.ZLaTecla44.AutoTextSize = True
        Me.ZLaTecla44.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla44, 2)
        Me.ZLaTecla44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla44.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla44.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla44.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla44.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla44.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla44.Funcion = zModTiposTPV.FuncionesTecla.TeclaXMay
        Me.ZLaTecla44.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla44.Location = New System.Drawing.Point(168, 150)
        Me.ZLaTecla44.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla44.Name = "ZLaTecla44"
        Me.ZLaTecla44.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla44.TabIndex = 0
        Me.ZLaTecla44.TabStop = False
        Me.ZLaTecla44.Text = "ZLaTecla44"
        Me.ZLaTecla44.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla45
        '
        Me.ZLaTecla45.AutoTextSize = True
        Me.ZLaTecla45.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla45, 2)
        Me.ZLaTecla45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla45.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla45.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla45.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla45.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla45.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla45.Funcion = zModTiposTPV.FuncionesTecla.TeclaCMay
        Me.ZLaTecla45.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla45.Location = New System.Drawing.Point(216, 150)
        Me.ZLaTecla45.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla45.Name = "ZLaTecla45"
        Me.ZLaTecla45.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla45.TabIndex = 0
        Me.ZLaTecla45.TabStop = False
        Me.ZLaTecla45.Text = "ZLaTecla45"
        Me.ZLaTecla45.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla46
        '
        Me.ZLaTecla46.AutoTextSize = True
        Me.ZLaTecla46.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla46, 2)
        Me.ZLaTecla46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla46.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla46.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla46.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla46.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla46.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla46.Funcion = zModTiposTPV.FuncionesTecla.TeclaVMay
        Me.ZLaTecla46.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla46.Location = New System.Drawing.Point(264, 150)
        Me.ZLaTecla46.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla46.Name = "ZLaTecla46"
        Me.ZLaTecla46.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla46.TabIndex = 0
        Me.ZLaTecla46.TabStop = False
        Me.ZLaTecla46.Text = "ZLaTecla46"
        Me.ZLaTecla46.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla47
        '
        Me.ZLaTecla47.AutoTextSize = True
        Me.ZLaTecla47.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla47, 2)
        Me.ZLaTecla47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla47.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla47.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla47.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla47.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla47.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla47.Funcion = zModTiposTPV.FuncionesTecla.TeclaBMay
        Me.ZLaTecla47.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla47.Location = New System.Drawing.Point(312, 150)
        Me.ZLaTecla47.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla47.Name = "ZLaTecla47"
        Me.ZLaTecla47.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla47.TabIndex = 0
        Me.ZLaTecla47.TabStop = False
        Me.ZLaTecla47.Text = "ZLaTecla47"
        Me.ZLaTecla47.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla48
        '
        Me.ZLaTecla48.AutoTextSize = True
        Me.ZLaTecla48.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla48, 2)
        Me.ZLaTecla48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla48.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla48.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla48.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla48.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla48.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla48.Funcion = zModTiposTPV.FuncionesTecla.TeclaNMay
        Me.ZLaTecla48.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla48.Location = New System.Drawing.Point(360, 150)
        Me.ZLaTecla48.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla48.Name = "ZLaTecla48"
        Me.ZLaTecla48.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla48.TabIndex = 0
        Me.ZLaTecla48.TabStop = False
        Me.ZLaTecla48.Text = "ZLaTecla48"
        Me.ZLaTecla48.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla49
        '
        Me.ZLaTecla49.AutoTextSize = True
        Me.ZLaTecla49.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla49, 2)
        Me.ZLaTecla49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla49.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla49.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla49.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla49.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla49.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla49.Funcion = zModTiposTPV.FuncionesTecla.TeclaMMay
        Me.ZLaTecla49.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla49.Location = New System.Drawing.Point(408, 150)
        Me.ZLaTecla49.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla49.Name = "ZLaTecla49"
        Me.ZLaTecla49.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla49.TabIndex = 0
        Me.ZLaTecla49.TabStop = False
        Me.ZLaTecla49.Text = "ZLaTecla49"
        Me.ZLaTecla49.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla50
        '
        Me.ZLaTecla50.AutoTextSize = True
        Me.ZLaTecla50.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla50, 2)
        Me.ZLaTecla50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla50.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla50.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTecla50.Font = New System.Drawing.Font("Arial", 38.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla50.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla50.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla50.Funcion = zModTiposTPV.FuncionesTecla.TeclaGuion
        Me.ZLaTecla50.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaGuionBajo
        Me.ZLaTecla50.Location = New System.Drawing.Point(456, 150)
        Me.ZLaTecla50.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla50.Name = "ZLaTecla50"
        Me.ZLaTecla50.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla50.TabIndex = 0
        Me.ZLaTecla50.TabStop = False
        Me.ZLaTecla50.Text = "-"
        Me.ZLaTecla50.TextAlt = "__"
        Me.ZLaTecla50.TextoCadenaLimite = "..."
        Me.ZLaTecla50.TextoCadenaLimiteAlt = "............"
        '
        'ZLaTeclaCursorArriba
        '
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaCursorArriba, 2)
        Me.ZLaTeclaCursorArriba.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaCursorArriba.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaCursorArriba.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTeclaCursorArriba.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaCursorArriba.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaCursorArriba.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaCursorArriba.Funcion = zModTiposTPV.FuncionesTecla.CursorUp
        Me.ZLaTeclaCursorArriba.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaCursorArriba.Location = New System.Drawing.Point(504, 150)
        Me.ZLaTeclaCursorArriba.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaCursorArriba.Name = "ZLaTeclaCursorArriba"
        Me.ZLaTeclaCursorArriba.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTeclaCursorArriba.TabIndex = 0
        Me.ZLaTeclaCursorArriba.TabStop = False
        Me.ZLaTeclaCursorArriba.Text = "ZLaTecla51"
        '
        'ZLaTecla40
        '
        Me.ZLaTecla40.AutoTextSize = True
        Me.ZLaTecla40.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla40, 2)
        Me.ZLaTecla40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla40.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla40.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla40.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla40.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla40.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla40.Funcion = zModTiposTPV.FuncionesTecla.TeclaCTrencadaMay
        Me.ZLaTecla40.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla40.Location = New System.Drawing.Point(576, 100)
        Me.ZLaTecla40.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla40.Name = "ZLaTecla40"
        Me.ZLaTecla40.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla40.TabIndex = 0
        Me.ZLaTecla40.TabStop = False
        Me.ZLaTecla40.Text = "ç"
        Me.ZLaTecla40.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTeclaBlockMay
        '
        Me.ZLaTeclaBlockMay.AutoTextSize = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaBlockMay, 4)
        Me.ZLaTeclaBlockMay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaBlockMay.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaBlockMay.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaBlockMay.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaBlockMay.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaBlockMay.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaBlockMay.Funcion = zModTiposTPV.FuncionesTecla.BloqMays
        Me.ZLaTeclaBlockMay.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaBlockMay.Location = New System.Drawing.Point(0, 100)
        Me.ZLaTeclaBlockMay.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaBlockMay.Name = "ZLaTeclaBlockMay"
        Me.ZLaTeclaBlockMay.PulsacionFija = True
        Me.ZLaTeclaBlockMay.Size = New System.Drawing.Size(96, 50)
        Me.ZLaTeclaBlockMay.TabIndex = 0
        Me.ZLaTeclaBlockMay.TabStop = False
        Me.ZLaTeclaBlockMay.Text = "Bloq"
        Me.ZLaTeclaBlockMay.Text2 = "Mayús"
        Me.ZLaTeclaBlockMay.TextoCadenaLimite = "MAYUSMAY"
        '
        'ZLaTecla30
        '
        Me.ZLaTecla30.AutoTextSize = True
        Me.ZLaTecla30.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla30, 2)
        Me.ZLaTecla30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla30.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla30.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla30.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla30.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla30.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla30.Funcion = zModTiposTPV.FuncionesTecla.TeclaAMay
        Me.ZLaTecla30.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla30.Location = New System.Drawing.Point(96, 100)
        Me.ZLaTecla30.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla30.Name = "ZLaTecla30"
        Me.ZLaTecla30.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla30.TabIndex = 0
        Me.ZLaTecla30.TabStop = False
        Me.ZLaTecla30.Text = "ZLaTecla30"
        Me.ZLaTecla30.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla31
        '
        Me.ZLaTecla31.AutoTextSize = True
        Me.ZLaTecla31.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla31, 2)
        Me.ZLaTecla31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla31.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla31.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla31.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla31.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla31.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla31.Funcion = zModTiposTPV.FuncionesTecla.TeclaSMay
        Me.ZLaTecla31.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla31.Location = New System.Drawing.Point(144, 100)
        Me.ZLaTecla31.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla31.Name = "ZLaTecla31"
        Me.ZLaTecla31.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla31.TabIndex = 0
        Me.ZLaTecla31.TabStop = False
        Me.ZLaTecla31.Text = "ZLaTecla31"
        Me.ZLaTecla31.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla32
        '
        Me.ZLaTecla32.AutoTextSize = True
        Me.ZLaTecla32.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla32, 2)
        Me.ZLaTecla32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla32.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla32.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla32.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla32.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla32.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla32.Funcion = zModTiposTPV.FuncionesTecla.TeclaDMay
        Me.ZLaTecla32.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla32.Location = New System.Drawing.Point(192, 100)
        Me.ZLaTecla32.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla32.Name = "ZLaTecla32"
        Me.ZLaTecla32.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla32.TabIndex = 0
        Me.ZLaTecla32.TabStop = False
        Me.ZLaTecla32.Text = "ZLaTecla32"
        Me.ZLaTecla32.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla33
        '
        Me.ZLaTecla33.AutoTextSize = True
        Me.ZLaTecla33.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla33, 2)
        Me.ZLaTecla33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla33.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla33.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla33.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla33.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla33.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla33.Funcion = zModTiposTPV.FuncionesTecla.TeclaFMay
        Me.ZLaTecla33.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla33.Location = New System.Drawing.Point(240, 100)
        Me.ZLaTecla33.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla33.Name = "ZLaTecla33"
        Me.ZLaTecla33.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla33.TabIndex = 0
        Me.ZLaTecla33.TabStop = False
        Me.ZLaTecla33.Text = "ZLaTecla33"
        Me.ZLaTecla33.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla34
        '
        Me.ZLaTecla34.AutoTextSize = True
        Me.ZLaTecla34.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla34, 2)
        Me.ZLaTecla34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla34.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla34.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla34.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla34.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla34.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla34.Funcion = zModTiposTPV.FuncionesTecla.TeclaGMay
        Me.ZLaTecla34.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla34.Location = New System.Drawing.Point(288, 100)
        Me.ZLaTecla34.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla34.Name = "ZLaTecla34"
        Me.ZLaTecla34.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla34.TabIndex = 0
        Me.ZLaTecla34.TabStop = False
        Me.ZLaTecla34.Text = "ZLaTecla34"
        Me.ZLaTecla34.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla35
        '
        Me.ZLaTecla35.AutoTextSize = True
        Me.ZLaTecla35.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla35, 2)
        Me.ZLaTecla35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla35.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla35.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla35.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla35.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla35.Funcion = zModTiposTPV.FuncionesTecla.TeclaHMay
        Me.ZLaTecla35.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla35.Location = New System.Drawing.Point(336, 100)
        Me.ZLaTecla35.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla35.Name = "ZLaTecla35"
        Me.ZLaTecla35.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla35.TabIndex = 0
        Me.ZLaTecla35.TabStop = False
        Me.ZLaTecla35.Text = "ZLaTecla35"
        Me.ZLaTecla35.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla36
        '
        Me.ZLaTecla36.AutoTextSize = True
        Me.ZLaTecla36.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla36, 2)
        Me.ZLaTecla36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla36.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla36.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla36.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla36.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla36.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla36.Funcion = zModTiposTPV.FuncionesTecla.TeclaJMay
        Me.ZLaTecla36.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla36.Location = New System.Drawing.Point(384, 100)
        Me.ZLaTecla36.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla36.Name = "ZLaTecla36"
        Me.ZLaTecla36.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla36.TabIndex = 0
        Me.ZLaTecla36.TabStop = False
        Me.ZLaTecla36.Text = "ZLaTecla36"
        Me.ZLaTecla36.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla37
        '
        Me.ZLaTecla37.AutoTextSize = True
        Me.ZLaTecla37.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla37, 2)
        Me.ZLaTecla37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla37.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla37.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla37.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla37.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla37.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla37.Funcion = zModTiposTPV.FuncionesTecla.TeclaKMay
        Me.ZLaTecla37.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla37.Location = New System.Drawing.Point(432, 100)
        Me.ZLaTecla37.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla37.Name = "ZLaTecla37"
        Me.ZLaTecla37.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla37.TabIndex = 0
        Me.ZLaTecla37.TabStop = False
        Me.ZLaTecla37.Text = "ZLaTecla37"
        Me.ZLaTecla37.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla38
        '
        Me.ZLaTecla38.AutoTextSize = True
        Me.ZLaTecla38.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla38, 2)
        Me.ZLaTecla38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla38.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla38.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla38.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla38.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla38.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla38.Funcion = zModTiposTPV.FuncionesTecla.TeclaLMay
        Me.ZLaTecla38.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla38.Location = New System.Drawing.Point(480, 100)
        Me.ZLaTecla38.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla38.Name = "ZLaTecla38"
        Me.ZLaTecla38.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla38.TabIndex = 0
        Me.ZLaTecla38.TabStop = False
        Me.ZLaTecla38.Text = "ZLaTecla38"
        Me.ZLaTecla38.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla39
        '
        Me.ZLaTecla39.AutoTextSize = True
        Me.ZLaTecla39.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla39, 2)
        Me.ZLaTecla39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla39.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla39.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla39.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla39.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla39.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla39.Funcion = zModTiposTPV.FuncionesTecla.TeclaEnyeMay
        Me.ZLaTecla39.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla39.Location = New System.Drawing.Point(528, 100)
        Me.ZLaTecla39.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla39.Name = "ZLaTecla39"
        Me.ZLaTecla39.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla39.TabIndex = 0
        Me.ZLaTecla39.TabStop = False
        Me.ZLaTecla39.Text = "eñe"
        Me.ZLaTecla39.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla16
        '
        Me.ZLaTecla16.AutoTextSize = True
        Me.ZLaTecla16.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla16, 2)
        Me.ZLaTecla16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla16.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla16.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla16.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla16.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla16.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla16.Funcion = zModTiposTPV.FuncionesTecla.TeclaQMay
        Me.ZLaTecla16.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla16.Location = New System.Drawing.Point(72, 50)
        Me.ZLaTecla16.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla16.Name = "ZLaTecla16"
        Me.ZLaTecla16.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla16.TabIndex = 0
        Me.ZLaTecla16.TabStop = False
        Me.ZLaTecla16.Text = "ZLaTecla16"
        Me.ZLaTecla16.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla17
        '
        Me.ZLaTecla17.AutoTextSize = True
        Me.ZLaTecla17.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla17, 2)
        Me.ZLaTecla17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla17.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla17.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla17.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla17.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla17.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla17.Funcion = zModTiposTPV.FuncionesTecla.TeclaWMay
        Me.ZLaTecla17.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla17.Location = New System.Drawing.Point(120, 50)
        Me.ZLaTecla17.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla17.Name = "ZLaTecla17"
        Me.ZLaTecla17.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla17.TabIndex = 0
        Me.ZLaTecla17.TabStop = False
        Me.ZLaTecla17.Text = "ZLaTecla17"
        Me.ZLaTecla17.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla18
        '
        Me.ZLaTecla18.AutoTextSize = True
        Me.ZLaTecla18.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla18, 2)
        Me.ZLaTecla18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla18.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla18.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla18.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla18.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla18.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla18.Funcion = zModTiposTPV.FuncionesTecla.TeclaEMay
        Me.ZLaTecla18.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla18.Location = New System.Drawing.Point(168, 50)
        Me.ZLaTecla18.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla18.Name = "ZLaTecla18"
        Me.ZLaTecla18.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla18.TabIndex = 0
        Me.ZLaTecla18.TabStop = False
        Me.ZLaTecla18.Text = "ZLaTecla18"
        Me.ZLaTecla18.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla19
        '
        Me.ZLaTecla19.AutoTextSize = True
        Me.ZLaTecla19.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla19, 2)
        Me.ZLaTecla19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla19.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla19.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla19.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla19.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla19.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla19.Funcion = zModTiposTPV.FuncionesTecla.TeclaRMay
        Me.ZLaTecla19.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla19.Location = New System.Drawing.Point(216, 50)
        Me.ZLaTecla19.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla19.Name = "ZLaTecla19"
        Me.ZLaTecla19.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla19.TabIndex = 0
        Me.ZLaTecla19.TabStop = False
        Me.ZLaTecla19.Text = "ZLaTecla19"
        Me.ZLaTecla19.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla20
        '
        Me.ZLaTecla20.AutoTextSize = True
        Me.ZLaTecla20.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla20, 2)
        Me.ZLaTecla20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla20.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla20.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla20.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla20.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla20.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla20.Funcion = zModTiposTPV.FuncionesTecla.TeclaTMay
        Me.ZLaTecla20.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla20.Location = New System.Drawing.Point(264, 50)
        Me.ZLaTecla20.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla20.Name = "ZLaTecla20"
        Me.ZLaTecla20.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla20.TabIndex = 0
        Me.ZLaTecla20.TabStop = False
        Me.ZLaTecla20.Text = "ZLaTecla20"
        Me.ZLaTecla20.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla21
        '
        Me.ZLaTecla21.AutoTextSize = True
        Me.ZLaTecla21.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla21, 2)
        Me.ZLaTecla21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla21.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla21.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla21.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla21.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla21.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla21.Funcion = zModTiposTPV.FuncionesTecla.TeclaYMay
        Me.ZLaTecla21.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla21.Location = New System.Drawing.Point(312, 50)
        Me.ZLaTecla21.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla21.Name = "ZLaTecla21"
        Me.ZLaTecla21.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla21.TabIndex = 0
        Me.ZLaTecla21.TabStop = False
        Me.ZLaTecla21.Text = "ZLaTecla21"
        Me.ZLaTecla21.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla22
        '
        Me.ZLaTecla22.AutoTextSize = True
        Me.ZLaTecla22.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla22, 2)
        Me.ZLaTecla22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla22.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla22.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla22.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla22.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla22.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla22.Funcion = zModTiposTPV.FuncionesTecla.TeclaUMay
        Me.ZLaTecla22.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla22.Location = New System.Drawing.Point(360, 50)
        Me.ZLaTecla22.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla22.Name = "ZLaTecla22"
        Me.ZLaTecla22.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla22.TabIndex = 0
        Me.ZLaTecla22.TabStop = False
        Me.ZLaTecla22.Text = "ZLaTecla22"
        Me.ZLaTecla22.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla23
        '
        Me.ZLaTecla23.AutoTextSize = True
        Me.ZLaTecla23.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla23, 2)
        Me.ZLaTecla23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla23.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla23.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla23.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla23.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla23.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla23.Funcion = zModTiposTPV.FuncionesTecla.TeclaIMay
        Me.ZLaTecla23.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla23.Location = New System.Drawing.Point(408, 50)
        Me.ZLaTecla23.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla23.Name = "ZLaTecla23"
        Me.ZLaTecla23.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla23.TabIndex = 0
        Me.ZLaTecla23.TabStop = False
        Me.ZLaTecla23.Text = "ZLaTecla23"
        Me.ZLaTecla23.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla24
        '
        Me.ZLaTecla24.AutoTextSize = True
        Me.ZLaTecla24.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla24, 2)
        Me.ZLaTecla24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla24.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla24.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla24.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla24.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla24.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla24.Funcion = zModTiposTPV.FuncionesTecla.TeclaOMay
        Me.ZLaTecla24.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla24.Location = New System.Drawing.Point(456, 50)
        Me.ZLaTecla24.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla24.Name = "ZLaTecla24"
        Me.ZLaTecla24.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla24.TabIndex = 0
        Me.ZLaTecla24.TabStop = False
        Me.ZLaTecla24.Text = "ZLaTecla24"
        Me.ZLaTecla24.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla25
        '
        Me.ZLaTecla25.AutoTextSize = True
        Me.ZLaTecla25.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla25, 2)
        Me.ZLaTecla25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla25.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla25.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla25.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla25.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla25.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla25.Funcion = zModTiposTPV.FuncionesTecla.TeclaPMay
        Me.ZLaTecla25.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla25.Location = New System.Drawing.Point(504, 50)
        Me.ZLaTecla25.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla25.Name = "ZLaTecla25"
        Me.ZLaTecla25.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla25.TabIndex = 0
        Me.ZLaTecla25.TabStop = False
        Me.ZLaTecla25.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla26
        '
        Me.ZLaTecla26.AutoTextSize = True
        Me.ZLaTecla26.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla26, 2)
        Me.ZLaTecla26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla26.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla26.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla26.Font = New System.Drawing.Font("Arial", 27.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla26.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla26.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla26.Funcion = zModTiposTPV.FuncionesTecla.TeclaMas
        Me.ZLaTecla26.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaAsterisco
        Me.ZLaTecla26.Location = New System.Drawing.Point(552, 50)
        Me.ZLaTecla26.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla26.Name = "ZLaTecla26"
        Me.ZLaTecla26.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla26.TabIndex = 0
        Me.ZLaTecla26.TabStop = False
        Me.ZLaTecla26.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla3
        '
        Me.ZLaTecla3.AutoTextSize = True
        Me.ZLaTecla3.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla3, 2)
        Me.ZLaTecla3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla3.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla3.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla3.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla3.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla3.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla3.Funcion = zModTiposTPV.FuncionesTecla.Tecla0
        Me.ZLaTecla3.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaIgual
        Me.ZLaTecla3.Location = New System.Drawing.Point(480, 0)
        Me.ZLaTecla3.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla3.Name = "ZLaTecla3"
        Me.ZLaTecla3.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla3.TabIndex = 0
        Me.ZLaTecla3.TabStop = False
        Me.ZLaTecla3.Text = "ZLaTecla3"
        Me.ZLaTecla3.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla11
        '
        Me.ZLaTecla11.AutoTextSize = True
        Me.ZLaTecla11.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla11, 2)
        Me.ZLaTecla11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla11.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla11.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla11.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla11.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla11.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla11.Funcion = zModTiposTPV.FuncionesTecla.TeclaApostrofe
        Me.ZLaTecla11.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaInterroganteCerrar
        Me.ZLaTecla11.Location = New System.Drawing.Point(528, 0)
        Me.ZLaTecla11.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla11.Name = "ZLaTecla11"
        Me.ZLaTecla11.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla11.TabIndex = 0
        Me.ZLaTecla11.TabStop = False
        Me.ZLaTecla11.Text = "?"
        Me.ZLaTecla11.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla13
        '
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla13, 4)
        Me.ZLaTecla13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla13.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla13.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla13.Font = New System.Drawing.Font("Arial", 49.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla13.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla13.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla13.Funcion = zModTiposTPV.FuncionesTecla.BS
        Me.ZLaTecla13.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla13.Location = New System.Drawing.Point(576, 0)
        Me.ZLaTecla13.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla13.Name = "ZLaTecla13"
        Me.ZLaTecla13.Size = New System.Drawing.Size(124, 50)
        Me.ZLaTecla13.TabIndex = 0
        Me.ZLaTecla13.TabStop = False
        Me.ZLaTecla13.Text = "ZLaTecla13"
        '
        'ZLaTecla12
        '
        Me.ZLaTecla12.AutoTextSize = True
        Me.ZLaTecla12.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla12, 2)
        Me.ZLaTecla12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla12.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla12.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla12.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla12.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla12.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla12.Funcion = zModTiposTPV.FuncionesTecla.Tecla2
        Me.ZLaTecla12.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaComillas
        Me.ZLaTecla12.Location = New System.Drawing.Point(96, 0)
        Me.ZLaTecla12.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla12.Name = "ZLaTecla12"
        Me.ZLaTecla12.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla12.TabIndex = 0
        Me.ZLaTecla12.TabStop = False
        Me.ZLaTecla12.Text = "ZLaTecla12"
        Me.ZLaTecla12.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla10
        '
        Me.ZLaTecla10.AutoTextSize = True
        Me.ZLaTecla10.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla10, 2)
        Me.ZLaTecla10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla10.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla10.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla10.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla10.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla10.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla10.Funcion = zModTiposTPV.FuncionesTecla.Tecla9
        Me.ZLaTecla10.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaParentesisCerrar
        Me.ZLaTecla10.Location = New System.Drawing.Point(432, 0)
        Me.ZLaTecla10.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla10.Name = "ZLaTecla10"
        Me.ZLaTecla10.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla10.TabIndex = 0
        Me.ZLaTecla10.TabStop = False
        Me.ZLaTecla10.Text = "ZLaTecla10"
        Me.ZLaTecla10.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla9
        '
        Me.ZLaTecla9.AutoTextSize = True
        Me.ZLaTecla9.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla9, 2)
        Me.ZLaTecla9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla9.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla9.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla9.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla9.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla9.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla9.Funcion = zModTiposTPV.FuncionesTecla.Tecla8
        Me.ZLaTecla9.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaParentesisAbrir
        Me.ZLaTecla9.Location = New System.Drawing.Point(384, 0)
        Me.ZLaTecla9.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla9.Name = "ZLaTecla9"
        Me.ZLaTecla9.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla9.TabIndex = 0
        Me.ZLaTecla9.TabStop = False
        Me.ZLaTecla9.Text = "ZLaTecla9"
        Me.ZLaTecla9.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla8
        '
        Me.ZLaTecla8.AutoTextSize = True
        Me.ZLaTecla8.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla8, 2)
        Me.ZLaTecla8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla8.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla8.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla8.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla8.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla8.Funcion = zModTiposTPV.FuncionesTecla.Tecla7
        Me.ZLaTecla8.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaBarra
        Me.ZLaTecla8.Location = New System.Drawing.Point(336, 0)
        Me.ZLaTecla8.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla8.Name = "ZLaTecla8"
        Me.ZLaTecla8.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla8.TabIndex = 0
        Me.ZLaTecla8.TabStop = False
        Me.ZLaTecla8.Text = "ZLaTecla8"
        Me.ZLaTecla8.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla7
        '
        Me.ZLaTecla7.AutoTextSize = True
        Me.ZLaTecla7.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla7, 2)
        Me.ZLaTecla7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla7.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla7.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla7.Font = New System.Drawing.Font("Arial", 27.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla7.FontAlt = New System.Drawing.Font("Arial", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla7.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla7.Funcion = zModTiposTPV.FuncionesTecla.Tecla6
        Me.ZLaTecla7.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaAmpersand
        Me.ZLaTecla7.Location = New System.Drawing.Point(288, 0)
        Me.ZLaTecla7.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla7.Name = "ZLaTecla7"
        Me.ZLaTecla7.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla7.TabIndex = 0
        Me.ZLaTecla7.TabStop = False
        Me.ZLaTecla7.Text = "6"
        Me.ZLaTecla7.TextAlt = "&"
        Me.ZLaTecla7.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla5
        '
        Me.ZLaTecla5.AutoTextSize = True
        Me.ZLaTecla5.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla5, 2)
        Me.ZLaTecla5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla5.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla5.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla5.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla5.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla5.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla5.Funcion = zModTiposTPV.FuncionesTecla.Tecla4
        Me.ZLaTecla5.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaDolar
        Me.ZLaTecla5.Location = New System.Drawing.Point(192, 0)
        Me.ZLaTecla5.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla5.Name = "ZLaTecla5"
        Me.ZLaTecla5.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla5.TabIndex = 0
        Me.ZLaTecla5.TabStop = False
        Me.ZLaTecla5.Text = "ZLaTecla5"
        Me.ZLaTecla5.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla4
        '
        Me.ZLaTecla4.AutoTextSize = True
        Me.ZLaTecla4.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla4, 2)
        Me.ZLaTecla4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla4.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla4.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla4.Font = New System.Drawing.Font("Arial", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla4.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla4.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla4.Funcion = zModTiposTPV.FuncionesTecla.Tecla3
        Me.ZLaTecla4.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaAlmohadilla
        Me.ZLaTecla4.Location = New System.Drawing.Point(144, 0)
        Me.ZLaTecla4.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla4.Name = "ZLaTecla4"
        Me.ZLaTecla4.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla4.TabIndex = 0
        Me.ZLaTecla4.TabStop = False
        Me.ZLaTecla4.Text = "ZLaTecla4"
        Me.ZLaTecla4.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTecla100
        '
        Me.ZLaTecla100.AutoTextSize = True
        Me.ZLaTecla100.AutoTextSizeAlt = True
        Me.ZLaTecla100.BordeExterno = 0
        Me.ZLaTecla100.BordeInterno = 0
        Me.ZLaTecla100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla100.Enabled = False
        Me.ZLaTecla100.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla100.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTecla100.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla100.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTecla100.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla100.Funcion = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla100.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTecla100.Location = New System.Drawing.Point(600, 50)
        Me.ZLaTecla100.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla100.Name = "ZLaTecla100"
        Me.ZLaTecla100.Size = New System.Drawing.Size(24, 50)
        Me.ZLaTecla100.TabIndex = 0
        Me.ZLaTecla100.TabStop = False
        Me.ZLaTecla100.TextoCadenaLimiteAlt = "........."
        '
        'ZLaTeclaEnter
        '
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaEnter, 2)
        Me.ZLaTeclaEnter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaEnter.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaEnter.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTeclaEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaEnter.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaEnter.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaEnter.Funcion = zModTiposTPV.FuncionesTecla.Enter
        Me.ZLaTeclaEnter.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaEnter.Location = New System.Drawing.Point(624, 50)
        Me.ZLaTeclaEnter.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaEnter.Name = "ZLaTeclaEnter"
        Me.TableLayoutTeclado.SetRowSpan(Me.ZLaTeclaEnter, 2)
        Me.ZLaTeclaEnter.Size = New System.Drawing.Size(76, 100)
        Me.ZLaTeclaEnter.TabIndex = 0
        Me.ZLaTeclaEnter.TabStop = False
        Me.ZLaTeclaEnter.Text = "ZLaTecla29"
        '
        'ZLaTeclaTabulador
        '
        Me.ZLaTeclaTabulador.AutoTextSize = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaTabulador, 3)
        Me.ZLaTeclaTabulador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaTabulador.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaTabulador.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaTabulador.Font = New System.Drawing.Font("Arial", 19.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaTabulador.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaTabulador.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaTabulador.Funcion = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaTabulador.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaTabulador.Location = New System.Drawing.Point(0, 50)
        Me.ZLaTeclaTabulador.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaTabulador.Name = "ZLaTeclaTabulador"
        Me.ZLaTeclaTabulador.Size = New System.Drawing.Size(72, 50)
        Me.ZLaTeclaTabulador.TabIndex = 0
        Me.ZLaTeclaTabulador.TabStop = False
        Me.ZLaTeclaTabulador.Text = "tab"
        Me.ZLaTeclaTabulador.TextoCadenaLimite = "TABTA"
        '
        'ZLaTeclaESC
        '
        Me.ZLaTeclaESC.AutoTextSize = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaESC, 2)
        Me.ZLaTeclaESC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaESC.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaESC.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaESC.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaESC.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaESC.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaESC.Funcion = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaESC.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaESC.Location = New System.Drawing.Point(0, 0)
        Me.ZLaTeclaESC.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaESC.Name = "ZLaTeclaESC"
        Me.ZLaTeclaESC.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTeclaESC.TabIndex = 0
        Me.ZLaTeclaESC.TabStop = False
        Me.ZLaTeclaESC.Text = "Esc"
        Me.ZLaTeclaESC.TextoCadenaLimite = "ESC"
        '
        'ZLaTeclaShiftDer
        '
        Me.ZLaTeclaShiftDer.AutoTextSize = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTeclaShiftDer, 5)
        Me.ZLaTeclaShiftDer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaShiftDer.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaShiftDer.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaShiftDer.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaShiftDer.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaShiftDer.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaShiftDer.Funcion = zModTiposTPV.FuncionesTecla.Shift
        Me.ZLaTeclaShiftDer.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaShiftDer.Location = New System.Drawing.Point(552, 150)
        Me.ZLaTeclaShiftDer.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTeclaShiftDer.Name = "ZLaTeclaShiftDer"
        Me.ZLaTeclaShiftDer.PulsacionFija = True
        Me.ZLaTeclaShiftDer.Size = New System.Drawing.Size(148, 50)
        Me.ZLaTeclaShiftDer.TabIndex = 0
        Me.ZLaTeclaShiftDer.TabStop = False
        Me.ZLaTeclaShiftDer.Text = "Shift"
        Me.ZLaTeclaShiftDer.TextoCadenaLimite = "SHIFTSHIFTS"
        '
        'ZLaTecla2
        '
        Me.ZLaTecla2.AutoTextSize = True
        Me.ZLaTecla2.AutoTextSizeAlt = True
        Me.TableLayoutTeclado.SetColumnSpan(Me.ZLaTecla2, 2)
        Me.ZLaTecla2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTecla2.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTecla2.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
        Me.ZLaTecla2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTecla2.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTecla2.Funcion = zModTiposTPV.FuncionesTecla.Tecla1
        Me.ZLaTecla2.FuncionAlt = zModTiposTPV.FuncionesTecla.TeclaExclamacionCerrar
        Me.ZLaTecla2.Location = New System.Drawing.Point(48, 0)
        Me.ZLaTecla2.Margin = New System.Windows.Forms.Padding(0)
        Me.ZLaTecla2.Name = "ZLaTecla2"
        Me.ZLaTecla2.Size = New System.Drawing.Size(48, 50)
        Me.ZLaTecla2.TabIndex = 0
        Me.ZLaTecla2.TabStop = False
        Me.ZLaTecla2.Text = "ZLaTecla2"
        Me.ZLaTecla2.TextoCadenaLimiteAlt = "........."
        '
        'LabelDescripcion
        '
        Me.LabelDescripcion.AutoSize = True
        Me.LabelDescripcion.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelDescripcion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDescripcion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelDescripcion.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescripcion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelDescripcion.Location = New System.Drawing.Point(0, 0)
        Me.LabelDescripcion.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDescripcion.Name = "LabelDescripcion"
        Me.LabelDescripcion.Size = New System.Drawing.Size(700, 35)
        Me.LabelDescripcion.TabIndex = 1
        Me.LabelDescripcion.Text = "Descripción Teclado"
        Me.LabelDescripcion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TableLayoutTexto
        '
        Me.TableLayoutTexto.BackColor = System.Drawing.Color.White
        Me.TableLayoutTexto.ColumnCount = 3
        Me.TableLayoutTexto.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.244!))
        Me.TableLayoutTexto.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.88613!))
        Me.TableLayoutTexto.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.86987!))
        Me.TableLayoutTexto.Controls.Add(Me.ZLaTeclaAceptar, 1, 0)
        Me.TableLayoutTexto.Controls.Add(Me.UltraTextEditorTexto, 0, 0)
        Me.TableLayoutTexto.Controls.Add(Me.ZLaTeclaCancelar, 2, 0)
        Me.TableLayoutTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutTexto.Location = New System.Drawing.Point(0, 35)
        Me.TableLayoutTexto.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutTexto.Name = "TableLayoutTexto"
        Me.TableLayoutTexto.RowCount = 1
        Me.TableLayoutTexto.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutTexto.Size = New System.Drawing.Size(700, 35)
        Me.TableLayoutTexto.TabIndex = 2
        '
        'ZLaTeclaAceptar
        '
        Me.ZLaTeclaAceptar.AutoTextSize = True
        Me.ZLaTeclaAceptar.BordeExterno = 1
        Me.ZLaTeclaAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaAceptar.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaAceptar.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaAceptar.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaAceptar.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaAceptar.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaAceptar.Funcion = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaAceptar.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaAceptar.Location = New System.Drawing.Point(493, 2)
        Me.ZLaTeclaAceptar.Margin = New System.Windows.Forms.Padding(2)
        Me.ZLaTeclaAceptar.Name = "ZLaTeclaAceptar"
        Me.ZLaTeclaAceptar.Size = New System.Drawing.Size(93, 31)
        Me.ZLaTeclaAceptar.TabIndex = 0
        Me.ZLaTeclaAceptar.TabStop = False
        Me.ZLaTeclaAceptar.Text = "ACEPTAR"
        Me.ZLaTeclaAceptar.TextoCadenaLimite = "................"
        '
        'UltraTextEditorTexto
        '
        Appearance1.BackColor = System.Drawing.Color.Black
        Appearance1.ForeColor = System.Drawing.Color.White
        Me.UltraTextEditorTexto.Appearance = Appearance1
        Me.UltraTextEditorTexto.AutoSize = False
        Me.UltraTextEditorTexto.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraTextEditorTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditorTexto.Location = New System.Drawing.Point(2, 2)
        Me.UltraTextEditorTexto.Margin = New System.Windows.Forms.Padding(2)
        Me.UltraTextEditorTexto.Name = "UltraTextEditorTexto"
        Me.UltraTextEditorTexto.Size = New System.Drawing.Size(487, 31)
        Me.UltraTextEditorTexto.TabIndex = 0
        '
        'ZLaTeclaCancelar
        '
        Me.ZLaTeclaCancelar.AutoTextSize = True
        Me.ZLaTeclaCancelar.BordeExterno = 1
        Me.ZLaTeclaCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZLaTeclaCancelar.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Me.ZLaTeclaCancelar.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
        Me.ZLaTeclaCancelar.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ZLaTeclaCancelar.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLaTeclaCancelar.FormaTecla = zModTiposTPV.FormasTecla.Cuadrada
        Me.ZLaTeclaCancelar.Funcion = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaCancelar.FuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
        Me.ZLaTeclaCancelar.Location = New System.Drawing.Point(590, 2)
        Me.ZLaTeclaCancelar.Margin = New System.Windows.Forms.Padding(2)
        Me.ZLaTeclaCancelar.Name = "ZLaTeclaCancelar"
        Me.ZLaTeclaCancelar.Size = New System.Drawing.Size(108, 31)
        Me.ZLaTeclaCancelar.TabIndex = 0
        Me.ZLaTeclaCancelar.TabStop = False
        Me.ZLaTeclaCancelar.Text = "CANCELAR"
        Me.ZLaTeclaCancelar.TextoCadenaLimite = "..................."
        '
        'zTecladoTactil
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.TableLayoutPpal)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "zTecladoTactil"
        Me.Size = New System.Drawing.Size(700, 320)
        Me.TableLayoutPpal.ResumeLayout(False)
        Me.TableLayoutPpal.PerformLayout()
        Me.TableLayoutTeclado.ResumeLayout(False)
        Me.TableLayoutTexto.ResumeLayout(False)
        CType(Me.UltraTextEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPpal As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutTeclado As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ZLaTeclaESC As zTeclaBase
    Friend WithEvents ZLaTeclaEnter As zTeclaBase
    Friend WithEvents TableLayoutTexto As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents ZLaTecla3 As zTeclaBase
    Protected WithEvents ZLaTecla11 As zTeclaBase
    Protected WithEvents ZLaTecla13 As zTeclaBase
    Protected WithEvents ZLaTecla12 As zTeclaBase
    Protected WithEvents ZLaTecla10 As zTeclaBase
    Protected WithEvents ZLaTecla9 As zTeclaBase
    Protected WithEvents ZLaTecla8 As zTeclaBase
    Protected WithEvents ZLaTecla7 As zTeclaBase
    Protected WithEvents ZLaTecla5 As zTeclaBase
    Protected WithEvents ZLaTecla4 As zTeclaBase
    Protected WithEvents ZLaTeclaShiftIzq As zTeclaBase
    Protected WithEvents ZLaTecla42 As zTeclaBase
    Protected WithEvents ZLaTecla43 As zTeclaBase
    Protected WithEvents ZLaTecla44 As zTeclaBase
    Protected WithEvents ZLaTecla45 As zTeclaBase
    Protected WithEvents ZLaTecla46 As zTeclaBase
    Protected WithEvents ZLaTecla47 As zTeclaBase
    Protected WithEvents ZLaTecla48 As zTeclaBase
    Protected WithEvents ZLaTecla49 As zTeclaBase
    Protected WithEvents ZLaTecla50 As zTeclaBase
    Protected WithEvents ZLaTecla40 As zTeclaBase
    Protected WithEvents ZLaTeclaBlockMay As zTeclaBase
    Protected WithEvents ZLaTecla30 As zTeclaBase
    Protected WithEvents ZLaTecla31 As zTeclaBase
    Protected WithEvents ZLaTecla32 As zTeclaBase
    Protected WithEvents ZLaTecla33 As zTeclaBase
    Protected WithEvents ZLaTecla34 As zTeclaBase
    Protected WithEvents ZLaTecla35 As zTeclaBase
    Protected WithEvents ZLaTecla36 As zTeclaBase
    Protected WithEvents ZLaTecla37 As zTeclaBase
    Protected WithEvents ZLaTecla38 As zTeclaBase
    Protected WithEvents ZLaTecla39 As zTeclaBase
    Protected WithEvents ZLaTecla16 As zTeclaBase
    Protected WithEvents ZLaTecla17 As zTeclaBase
    Protected WithEvents ZLaTecla18 As zTeclaBase
    Protected WithEvents ZLaTecla19 As zTeclaBase
    Protected WithEvents ZLaTecla20 As zTeclaBase
    Protected WithEvents ZLaTecla21 As zTeclaBase
    Protected WithEvents ZLaTecla22 As zTeclaBase
    Protected WithEvents ZLaTecla23 As zTeclaBase
    Protected WithEvents ZLaTecla24 As zTeclaBase
    Protected WithEvents ZLaTecla25 As zTeclaBase
    Protected WithEvents ZLaTecla26 As zTeclaBase
    Protected WithEvents ZLaTecla54 As zTeclaBase
    Protected WithEvents ZLaTecla55 As zTeclaBase
    Protected WithEvents ZLaTecla56 As zTeclaBase
    Protected WithEvents ZLaTecla58 As zTeclaBase
    Protected WithEvents ZLaTeclaShiftDer As zTeclaBase
    Protected WithEvents ZLaTecla2 As zTeclaBase
    Protected WithEvents ZLaTecla6 As zTeclaBase
    Protected WithEvents ZLaTecla100 As zTeclaBase
    Protected WithEvents LabelDescripcion As System.Windows.Forms.Label
    Public WithEvents UltraTextEditorTexto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ZLaTeclaTabulador As zTeclaBase
    Friend WithEvents ZLaTeclaCursorArriba As zTeclaBase
    Friend WithEvents ZLaTeclaCursorIzquierda As zTeclaBase
    Friend WithEvents ZLaTeclaCursorAbajo As zTeclaBase
    Friend WithEvents ZLaTeclaCursorDerecha As zTeclaBase
    Friend WithEvents ZLaTeclaCancelar As zTeclaBase
    Friend WithEvents ZLaTeclaAceptar As zTeclaBase
    Friend WithEvents ZLaTeclaMover As zTeclaBase
    Friend WithEvents ZLaTeclaBorrarEnTeclado As zTeclaBase

End Class
