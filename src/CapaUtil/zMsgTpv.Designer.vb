<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class zMsgTpv
    Inherits System.Windows.Forms.UserControl

    'Descartar invalidaciones de Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutGeneral = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutDatos = New System.Windows.Forms.TableLayoutPanel()
        Me.LblRemitente = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblHora = New CapaUtil.TellaNoLabelFormat()
        Me.LblMensaje = New System.Windows.Forms.Label()
        Me.TableLayoutTitulo = New System.Windows.Forms.TableLayoutPanel()
        Me.LblParpadeo = New CapaUtil.TellaNoLabelParpadeo()
        Me.BtnAdelante = New CapaRecursos.BotonNaranja()
        Me.LblNumMensajes = New System.Windows.Forms.Label()
        Me.BtnAtras = New CapaRecursos.BotonNaranja()
        Me.BtnOcultar = New CapaRecursos.BotonNaranja()
        Me.BtnAceptar = New CapaRecursos.BotonNaranja()
        Me.BtnIrMesa = New CapaRecursos.BotonNaranja()
        Me.TableLayoutGeneral.SuspendLayout()
        Me.TableLayoutDatos.SuspendLayout()
        Me.TableLayoutTitulo.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutGeneral
        '
        Me.TableLayoutGeneral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutGeneral.BackColor = System.Drawing.Color.Black
        Me.TableLayoutGeneral.ColumnCount = 1
        Me.TableLayoutGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutGeneral.Controls.Add(Me.TableLayoutDatos, 0, 1)
        Me.TableLayoutGeneral.Controls.Add(Me.LblMensaje, 0, 2)
        Me.TableLayoutGeneral.Controls.Add(Me.TableLayoutTitulo, 0, 0)
        Me.TableLayoutGeneral.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutGeneral.Name = "TableLayoutGeneral"
        Me.TableLayoutGeneral.RowCount = 3
        Me.TableLayoutGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutGeneral.Size = New System.Drawing.Size(394, 149)
        Me.TableLayoutGeneral.TabIndex = 0
        '
        'TableLayoutDatos
        '
        Me.TableLayoutDatos.ColumnCount = 4
        Me.TableLayoutDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutDatos.Controls.Add(Me.LblRemitente, 3, 0)
        Me.TableLayoutDatos.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutDatos.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutDatos.Controls.Add(Me.LblHora, 1, 0)
        Me.TableLayoutDatos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutDatos.Location = New System.Drawing.Point(0, 35)
        Me.TableLayoutDatos.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutDatos.Name = "TableLayoutDatos"
        Me.TableLayoutDatos.RowCount = 1
        Me.TableLayoutDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutDatos.Size = New System.Drawing.Size(394, 20)
        Me.TableLayoutDatos.TabIndex = 0
        '
        'LblRemitente
        '
        Me.LblRemitente.AutoSize = True
        Me.LblRemitente.BackColor = System.Drawing.Color.Khaki
        Me.LblRemitente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblRemitente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRemitente.Location = New System.Drawing.Point(130, 0)
        Me.LblRemitente.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LblRemitente.Name = "LblRemitente"
        Me.LblRemitente.Size = New System.Drawing.Size(263, 20)
        Me.LblRemitente.TabIndex = 3
        Me.LblRemitente.Text = "El camarero más dicharachero de Barrio Sésamo"
        Me.LblRemitente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Gold
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(100, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "De:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Hora:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblHora
        '
        Me.LblHora.AutoSize = True
        Me.LblHora.BackColor = System.Drawing.Color.Khaki
        Me.LblHora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblHora.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHora.Location = New System.Drawing.Point(45, 0)
        Me.LblHora.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.LblHora.Name = "LblHora"
        Me.LblHora.Size = New System.Drawing.Size(54, 20)
        Me.LblHora.TabIndex = 4
        Me.LblHora.Text = "23:58:58"
        Me.LblHora.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblHora.Value = New Date(1, 1, 1, 23, 58, 58, 0)
        Me.LblHora.VerFechaComo = zFormatStr.TipoFecha.SoloHoraMinSec
        Me.LblHora.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblMensaje
        '
        Me.LblMensaje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblMensaje.BackColor = System.Drawing.Color.White
        Me.LblMensaje.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMensaje.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMensaje.Location = New System.Drawing.Point(0, 55)
        Me.LblMensaje.Margin = New System.Windows.Forms.Padding(0)
        Me.LblMensaje.Name = "LblMensaje"
        Me.LblMensaje.Size = New System.Drawing.Size(394, 94)
        Me.LblMensaje.TabIndex = 2
        Me.LblMensaje.Text = "FACTURE LA MESA 5 DEL SALÓN 8 PARA EL EMPLEADO 888"
        Me.LblMensaje.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutTitulo
        '
        Me.TableLayoutTitulo.ColumnCount = 4
        Me.TableLayoutTitulo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutTitulo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutTitulo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutTitulo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutTitulo.Controls.Add(Me.LblParpadeo, 3, 0)
        Me.TableLayoutTitulo.Controls.Add(Me.BtnAdelante, 2, 0)
        Me.TableLayoutTitulo.Controls.Add(Me.LblNumMensajes, 1, 0)
        Me.TableLayoutTitulo.Controls.Add(Me.BtnAtras, 0, 0)
        Me.TableLayoutTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutTitulo.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutTitulo.Name = "TableLayoutTitulo"
        Me.TableLayoutTitulo.RowCount = 1
        Me.TableLayoutTitulo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutTitulo.Size = New System.Drawing.Size(394, 35)
        Me.TableLayoutTitulo.TabIndex = 3
        '
        'LblParpadeo
        '
        Me.LblParpadeo.Activo = False
        Me.LblParpadeo.AutoSize = True
        Me.LblParpadeo.BackColor = System.Drawing.Color.Red
        Me.LblParpadeo.BackColor1 = System.Drawing.Color.Red
        Me.LblParpadeo.BackColor2 = System.Drawing.Color.Yellow
        Me.LblParpadeo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblParpadeo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParpadeo.ForeColor = System.Drawing.Color.White
        Me.LblParpadeo.ForeColor1 = System.Drawing.Color.White
        Me.LblParpadeo.ForeColor2 = System.Drawing.Color.Red
        Me.LblParpadeo.Intervalo = 500R
        Me.LblParpadeo.Location = New System.Drawing.Point(134, 1)
        Me.LblParpadeo.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.LblParpadeo.Name = "LblParpadeo"
        Me.LblParpadeo.Size = New System.Drawing.Size(259, 33)
        Me.LblParpadeo.TabIndex = 7
        Me.LblParpadeo.Text = "NUEVO MENSAJE"
        Me.LblParpadeo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAdelante
        '
        Me.BtnAdelante.BackColor = System.Drawing.Color.Transparent
        Me.BtnAdelante.ConHover = True
        Me.BtnAdelante.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAdelante.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnAdelante.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BtnAdelante.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdelante.Icono = CapaRecursos.BotonNaranja.IconoBoton.Adelanta
        Me.BtnAdelante.Image = Nothing
        Me.BtnAdelante.Location = New System.Drawing.Point(93, 1)
        Me.BtnAdelante.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnAdelante.Name = "BtnAdelante"
        Me.BtnAdelante.Size = New System.Drawing.Size(40, 33)
        Me.BtnAdelante.TabIndex = 4
        Me.BtnAdelante.Text = Nothing
        Me.BtnAdelante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNumMensajes
        '
        Me.LblNumMensajes.AutoSize = True
        Me.LblNumMensajes.BackColor = System.Drawing.Color.Navy
        Me.LblNumMensajes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblNumMensajes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumMensajes.ForeColor = System.Drawing.Color.White
        Me.LblNumMensajes.Location = New System.Drawing.Point(42, 1)
        Me.LblNumMensajes.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LblNumMensajes.Name = "LblNumMensajes"
        Me.LblNumMensajes.Size = New System.Drawing.Size(50, 33)
        Me.LblNumMensajes.TabIndex = 3
        Me.LblNumMensajes.Text = "5 / 8"
        Me.LblNumMensajes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAtras
        '
        Me.BtnAtras.BackColor = System.Drawing.Color.Transparent
        Me.BtnAtras.ConHover = True
        Me.BtnAtras.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAtras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnAtras.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BtnAtras.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAtras.Icono = CapaRecursos.BotonNaranja.IconoBoton.Atras
        Me.BtnAtras.Image = Nothing
        Me.BtnAtras.Location = New System.Drawing.Point(1, 1)
        Me.BtnAtras.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnAtras.Name = "BtnAtras"
        Me.BtnAtras.Size = New System.Drawing.Size(40, 33)
        Me.BtnAtras.TabIndex = 0
        Me.BtnAtras.Text = Nothing
        Me.BtnAtras.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnOcultar
        '
        Me.BtnOcultar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOcultar.BackColor = System.Drawing.Color.Transparent
        Me.BtnOcultar.ConHover = True
        Me.BtnOcultar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnOcultar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BtnOcultar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOcultar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Pasar
        Me.BtnOcultar.Image = Nothing
        Me.BtnOcultar.Location = New System.Drawing.Point(140, 155)
        Me.BtnOcultar.Name = "BtnOcultar"
        Me.BtnOcultar.Size = New System.Drawing.Size(120, 42)
        Me.BtnOcultar.TabIndex = 1
        Me.BtnOcultar.Text = "Ocultar"
        Me.BtnOcultar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAceptar
        '
        Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BtnAceptar.ConHover = True
        Me.BtnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAceptar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BtnAceptar.Image = Nothing
        Me.BtnAceptar.Location = New System.Drawing.Point(277, 155)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(120, 42)
        Me.BtnAceptar.TabIndex = 2
        Me.BtnAceptar.Text = "Aceptar"
        Me.BtnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnIrMesa
        '
        Me.BtnIrMesa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnIrMesa.BackColor = System.Drawing.Color.Transparent
        Me.BtnIrMesa.ConHover = True
        Me.BtnIrMesa.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnIrMesa.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BtnIrMesa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIrMesa.Icono = CapaRecursos.BotonNaranja.IconoBoton.Pasar
        Me.BtnIrMesa.Image = Nothing
        Me.BtnIrMesa.Location = New System.Drawing.Point(3, 155)
        Me.BtnIrMesa.Name = "BtnIrMesa"
        Me.BtnIrMesa.Size = New System.Drawing.Size(120, 42)
        Me.BtnIrMesa.TabIndex = 4
        Me.BtnIrMesa.Text = "Ir a la Mesa"
        Me.BtnIrMesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zMsgTpv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.BtnIrMesa)
        Me.Controls.Add(Me.BtnAceptar)
        Me.Controls.Add(Me.BtnOcultar)
        Me.Controls.Add(Me.TableLayoutGeneral)
        Me.Name = "zMsgTpv"
        Me.Size = New System.Drawing.Size(400, 200)
        Me.TableLayoutGeneral.ResumeLayout(False)
        Me.TableLayoutDatos.ResumeLayout(False)
        Me.TableLayoutDatos.PerformLayout()
        Me.TableLayoutTitulo.ResumeLayout(False)
        Me.TableLayoutTitulo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutGeneral As TableLayoutPanel
    Friend WithEvents TableLayoutDatos As TableLayoutPanel
    Friend WithEvents LblRemitente As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblHora As TellaNoLabelFormat
    Friend WithEvents LblMensaje As Label
    Friend WithEvents TableLayoutTitulo As TableLayoutPanel
    Friend WithEvents BtnAtras As CapaRecursos.BotonNaranja
    Friend WithEvents LblParpadeo As TellaNoLabelParpadeo
    Friend WithEvents BtnAdelante As CapaRecursos.BotonNaranja
    Friend WithEvents LblNumMensajes As Label
    Friend WithEvents BtnOcultar As CapaRecursos.BotonNaranja
    Friend WithEvents BtnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents BtnIrMesa As CapaRecursos.BotonNaranja
End Class
