<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zCalculadora
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            'Que no se hayan liberado previamente
            If Not disposedValue Then
                'Liberación de recursos
                zLiberarRecursos()
            End If
            Me.disposedValue = True

            'Llamada necesaria para el Diseñador de Windows.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblPantalla = New System.Windows.Forms.Label()
        Me.Tecla9 = New CapaUtil.zTeclaBase()
        Me.Tecla8 = New CapaUtil.zTeclaBase()
        Me.Tecla7 = New CapaUtil.zTeclaBase()
        Me.Tecla4 = New CapaUtil.zTeclaBase()
        Me.Tecla5 = New CapaUtil.zTeclaBase()
        Me.Tecla6 = New CapaUtil.zTeclaBase()
        Me.Tecla1 = New CapaUtil.zTeclaBase()
        Me.Tecla2 = New CapaUtil.zTeclaBase()
        Me.Tecla3 = New CapaUtil.zTeclaBase()
        Me.Tecla0 = New CapaUtil.zTeclaBase()
        Me.Tecla00 = New CapaUtil.zTeclaBase()
        Me.TeclaPunto = New CapaUtil.zTeclaBase()
        Me.TeclaPorcentaje = New CapaUtil.zTeclaBase()
        Me.TeclaIgual = New CapaUtil.zTeclaBase()
        Me.TeclaSumar = New CapaUtil.zTeclaBase()
        Me.TeclaRestar = New CapaUtil.zTeclaBase()
        Me.TeclaMultiplicar = New CapaUtil.zTeclaBase()
        Me.TeclaDividir = New CapaUtil.zTeclaBase()
        Me.TeclaC = New CapaUtil.zTeclaBase()
        Me.TeclaBS = New CapaUtil.zTeclaBase()
        Me.SuspendLayout()
        '
        'LblPantalla
        '
        Me.LblPantalla.BackColor = System.Drawing.Color.Black
        Me.LblPantalla.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPantalla.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPantalla.ForeColor = System.Drawing.Color.White
        Me.LblPantalla.Location = New System.Drawing.Point(3, 3)
        Me.LblPantalla.Name = "LblPantalla"
        Me.LblPantalla.Size = New System.Drawing.Size(300, 25)
        Me.LblPantalla.TabIndex = 14
        Me.LblPantalla.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tecla9
        '
        Me.Tecla9.AutoTextSize = True
        Me.Tecla9.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla9.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla9.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla9.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla9
        Me.Tecla9.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla9.Location = New System.Drawing.Point(123, 33)
        Me.Tecla9.Name = "Tecla9"
        Me.Tecla9.Size = New System.Drawing.Size(60, 57)
        Me.Tecla9.TabIndex = 0
        Me.Tecla9.TabStop = False
        Me.Tecla9.Text = "9"
        '
        'Tecla8
        '
        Me.Tecla8.AutoTextSize = True
        Me.Tecla8.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla8.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla8.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla8.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla8
        Me.Tecla8.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla8.Location = New System.Drawing.Point(63, 33)
        Me.Tecla8.Name = "Tecla8"
        Me.Tecla8.Size = New System.Drawing.Size(60, 57)
        Me.Tecla8.TabIndex = 0
        Me.Tecla8.TabStop = False
        Me.Tecla8.Text = "8"
        '
        'Tecla7
        '
        Me.Tecla7.AutoTextSize = True
        Me.Tecla7.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla7.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla7.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla7.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla7
        Me.Tecla7.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla7.Location = New System.Drawing.Point(3, 33)
        Me.Tecla7.Name = "Tecla7"
        Me.Tecla7.Size = New System.Drawing.Size(60, 57)
        Me.Tecla7.TabIndex = 0
        Me.Tecla7.TabStop = False
        Me.Tecla7.Text = "7"
        '
        'Tecla4
        '
        Me.Tecla4.AutoTextSize = True
        Me.Tecla4.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla4.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla4.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla4.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla4
        Me.Tecla4.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla4.Location = New System.Drawing.Point(3, 90)
        Me.Tecla4.Name = "Tecla4"
        Me.Tecla4.Size = New System.Drawing.Size(60, 57)
        Me.Tecla4.TabIndex = 0
        Me.Tecla4.TabStop = False
        Me.Tecla4.Text = "4"
        '
        'Tecla5
        '
        Me.Tecla5.AutoTextSize = True
        Me.Tecla5.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla5.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla5.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla5.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla5
        Me.Tecla5.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla5.Location = New System.Drawing.Point(63, 90)
        Me.Tecla5.Name = "Tecla5"
        Me.Tecla5.Size = New System.Drawing.Size(60, 57)
        Me.Tecla5.TabIndex = 0
        Me.Tecla5.TabStop = False
        Me.Tecla5.Text = "5"
        '
        'Tecla6
        '
        Me.Tecla6.AutoTextSize = True
        Me.Tecla6.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla6.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla6.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla6.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla6
        Me.Tecla6.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla6.Location = New System.Drawing.Point(123, 90)
        Me.Tecla6.Name = "Tecla6"
        Me.Tecla6.Size = New System.Drawing.Size(60, 57)
        Me.Tecla6.TabIndex = 0
        Me.Tecla6.TabStop = False
        Me.Tecla6.Text = "6"
        '
        'Tecla1
        '
        Me.Tecla1.AutoTextSize = True
        Me.Tecla1.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla1.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla1.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla1.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla1
        Me.Tecla1.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla1.Location = New System.Drawing.Point(3, 147)
        Me.Tecla1.Name = "Tecla1"
        Me.Tecla1.Size = New System.Drawing.Size(60, 57)
        Me.Tecla1.TabIndex = 0
        Me.Tecla1.TabStop = False
        Me.Tecla1.Text = "1"
        '
        'Tecla2
        '
        Me.Tecla2.AutoTextSize = True
        Me.Tecla2.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla2.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla2.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla2.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla2
        Me.Tecla2.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla2.Location = New System.Drawing.Point(63, 147)
        Me.Tecla2.Name = "Tecla2"
        Me.Tecla2.Size = New System.Drawing.Size(60, 57)
        Me.Tecla2.TabIndex = 0
        Me.Tecla2.TabStop = False
        Me.Tecla2.Text = "2"
        '
        'Tecla3
        '
        Me.Tecla3.AutoTextSize = True
        Me.Tecla3.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla3.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla3.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla3.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla3
        Me.Tecla3.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla3.Location = New System.Drawing.Point(123, 147)
        Me.Tecla3.Name = "Tecla3"
        Me.Tecla3.Size = New System.Drawing.Size(60, 57)
        Me.Tecla3.TabIndex = 0
        Me.Tecla3.TabStop = False
        Me.Tecla3.Text = "3"
        '
        'Tecla0
        '
        Me.Tecla0.AutoTextSize = True
        Me.Tecla0.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla0.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla0.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla0.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla0
        Me.Tecla0.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla0.Location = New System.Drawing.Point(3, 204)
        Me.Tecla0.Name = "Tecla0"
        Me.Tecla0.Size = New System.Drawing.Size(60, 57)
        Me.Tecla0.TabIndex = 0
        Me.Tecla0.TabStop = False
        Me.Tecla0.Text = "0"
        '
        'Tecla00
        '
        Me.Tecla00.AutoTextSize = True
        Me.Tecla00.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Tecla00.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Tecla00.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Tecla00.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Tecla00
        Me.Tecla00.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.Tecla00.Location = New System.Drawing.Point(63, 204)
        Me.Tecla00.Name = "Tecla00"
        Me.Tecla00.Size = New System.Drawing.Size(60, 57)
        Me.Tecla00.TabIndex = 0
        Me.Tecla00.TabStop = False
        Me.Tecla00.Text = "00"
        '
        'TeclaPunto
        '
        Me.TeclaPunto.AutoTextSize = True
        Me.TeclaPunto.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaPunto.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaPunto.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaPunto.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaPunto
        Me.TeclaPunto.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaPunto.Location = New System.Drawing.Point(123, 204)
        Me.TeclaPunto.Name = "TeclaPunto"
        Me.TeclaPunto.Size = New System.Drawing.Size(60, 57)
        Me.TeclaPunto.TabIndex = 0
        Me.TeclaPunto.TabStop = False
        Me.TeclaPunto.Text = "."
        '
        'TeclaPorcentaje
        '
        Me.TeclaPorcentaje.AutoTextSize = True
        Me.TeclaPorcentaje.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaPorcentaje.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaPorcentaje.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaPorcentaje.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaPorcentaje
        Me.TeclaPorcentaje.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaPorcentaje.Location = New System.Drawing.Point(183, 204)
        Me.TeclaPorcentaje.Name = "TeclaPorcentaje"
        Me.TeclaPorcentaje.Size = New System.Drawing.Size(60, 57)
        Me.TeclaPorcentaje.TabIndex = 0
        Me.TeclaPorcentaje.TabStop = False
        Me.TeclaPorcentaje.Text = "%"
        '
        'TeclaIgual
        '
        Me.TeclaIgual.AutoTextSize = True
        Me.TeclaIgual.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaIgual.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaIgual.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaIgual.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaIgual
        Me.TeclaIgual.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaIgual.Location = New System.Drawing.Point(243, 204)
        Me.TeclaIgual.Name = "TeclaIgual"
        Me.TeclaIgual.Size = New System.Drawing.Size(60, 57)
        Me.TeclaIgual.TabIndex = 0
        Me.TeclaIgual.TabStop = False
        Me.TeclaIgual.Text = "="
        '
        'TeclaSumar
        '
        Me.TeclaSumar.AutoTextSize = True
        Me.TeclaSumar.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaSumar.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaSumar.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaSumar.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaMas
        Me.TeclaSumar.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaSumar.Location = New System.Drawing.Point(243, 147)
        Me.TeclaSumar.Name = "TeclaSumar"
        Me.TeclaSumar.Size = New System.Drawing.Size(60, 57)
        Me.TeclaSumar.TabIndex = 0
        Me.TeclaSumar.TabStop = False
        Me.TeclaSumar.Text = "+"
        '
        'TeclaRestar
        '
        Me.TeclaRestar.AutoTextSize = True
        Me.TeclaRestar.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaRestar.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaRestar.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaRestar.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaGuion
        Me.TeclaRestar.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaRestar.Location = New System.Drawing.Point(183, 147)
        Me.TeclaRestar.Name = "TeclaRestar"
        Me.TeclaRestar.Size = New System.Drawing.Size(60, 57)
        Me.TeclaRestar.TabIndex = 0
        Me.TeclaRestar.TabStop = False
        Me.TeclaRestar.Text = "-"
        '
        'TeclaMultiplicar
        '
        Me.TeclaMultiplicar.AutoTextSize = True
        Me.TeclaMultiplicar.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaMultiplicar.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaMultiplicar.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaMultiplicar.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaXMay
        Me.TeclaMultiplicar.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaMultiplicar.Location = New System.Drawing.Point(243, 90)
        Me.TeclaMultiplicar.Name = "TeclaMultiplicar"
        Me.TeclaMultiplicar.Size = New System.Drawing.Size(60, 57)
        Me.TeclaMultiplicar.TabIndex = 0
        Me.TeclaMultiplicar.TabStop = False
        Me.TeclaMultiplicar.Text = "X"
        '
        'TeclaDividir
        '
        Me.TeclaDividir.AutoTextSize = True
        Me.TeclaDividir.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaDividir.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaDividir.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaDividir.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaBarra
        Me.TeclaDividir.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaDividir.Location = New System.Drawing.Point(183, 90)
        Me.TeclaDividir.Name = "TeclaDividir"
        Me.TeclaDividir.Size = New System.Drawing.Size(60, 57)
        Me.TeclaDividir.TabIndex = 0
        Me.TeclaDividir.TabStop = False
        Me.TeclaDividir.Text = "/"
        '
        'TeclaC
        '
        Me.TeclaC.AutoTextSize = True
        Me.TeclaC.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaC.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaC.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaC.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.TeclaCMay
        Me.TeclaC.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaC.Location = New System.Drawing.Point(243, 33)
        Me.TeclaC.Name = "TeclaC"
        Me.TeclaC.Size = New System.Drawing.Size(60, 57)
        Me.TeclaC.TabIndex = 0
        Me.TeclaC.TabStop = False
        Me.TeclaC.Text = "C"
        '
        'TeclaBS
        '
        Me.TeclaBS.AutoTextSize = True
        Me.TeclaBS.EstadoPulsacion = Global.CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.TeclaBS.EstiloTecla = Global.CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.TeclaBS.FormaTecla = Global.CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.TeclaBS.Funcion = Global.CapaUtil.zModTiposTPV.FuncionesTecla.BS
        Me.TeclaBS.FuncionAlt = Global.CapaUtil.zModTiposTPV.FuncionesTecla.Vacia
        Me.TeclaBS.Location = New System.Drawing.Point(183, 33)
        Me.TeclaBS.Name = "TeclaBS"
        Me.TeclaBS.Size = New System.Drawing.Size(60, 57)
        Me.TeclaBS.TabIndex = 0
        Me.TeclaBS.TabStop = False
        Me.TeclaBS.Text = "<"
        '
        'zCalculadora
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Controls.Add(Me.TeclaBS)
        Me.Controls.Add(Me.TeclaC)
        Me.Controls.Add(Me.TeclaMultiplicar)
        Me.Controls.Add(Me.TeclaDividir)
        Me.Controls.Add(Me.TeclaSumar)
        Me.Controls.Add(Me.TeclaRestar)
        Me.Controls.Add(Me.TeclaIgual)
        Me.Controls.Add(Me.TeclaPorcentaje)
        Me.Controls.Add(Me.TeclaPunto)
        Me.Controls.Add(Me.Tecla00)
        Me.Controls.Add(Me.Tecla0)
        Me.Controls.Add(Me.Tecla1)
        Me.Controls.Add(Me.Tecla2)
        Me.Controls.Add(Me.Tecla3)
        Me.Controls.Add(Me.Tecla4)
        Me.Controls.Add(Me.Tecla5)
        Me.Controls.Add(Me.Tecla6)
        Me.Controls.Add(Me.Tecla7)
        Me.Controls.Add(Me.Tecla8)
        Me.Controls.Add(Me.Tecla9)
        Me.Controls.Add(Me.LblPantalla)
        Me.Name = "zCalculadora"
        Me.Size = New System.Drawing.Size(306, 266)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblPantalla As System.Windows.Forms.Label
    Friend WithEvents Tecla9 As zTeclaBase
    Friend WithEvents Tecla8 As zTeclaBase
    Friend WithEvents Tecla7 As zTeclaBase
    Friend WithEvents Tecla4 As zTeclaBase
    Friend WithEvents Tecla5 As zTeclaBase
    Friend WithEvents Tecla6 As zTeclaBase
    Friend WithEvents Tecla1 As zTeclaBase
    Friend WithEvents Tecla2 As zTeclaBase
    Friend WithEvents Tecla3 As zTeclaBase
    Friend WithEvents Tecla0 As zTeclaBase
    Friend WithEvents Tecla00 As zTeclaBase
    Friend WithEvents TeclaPunto As zTeclaBase
    Friend WithEvents TeclaPorcentaje As zTeclaBase
    Friend WithEvents TeclaIgual As zTeclaBase
    Friend WithEvents TeclaSumar As zTeclaBase
    Friend WithEvents TeclaRestar As zTeclaBase
    Friend WithEvents TeclaMultiplicar As zTeclaBase
    Friend WithEvents TeclaDividir As zTeclaBase
    Friend WithEvents TeclaC As zTeclaBase
    Friend WithEvents TeclaBS As zTeclaBase

End Class
