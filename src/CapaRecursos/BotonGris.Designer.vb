<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BotonGris
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.TableLayoutExterior = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutContenido = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelLetra = New System.Windows.Forms.Label()
        Me.LabelTexto = New System.Windows.Forms.Label()
        Me.PictureInfDer = New System.Windows.Forms.PictureBox()
        Me.PictureInf = New System.Windows.Forms.PictureBox()
        Me.PictureInfIzq = New System.Windows.Forms.PictureBox()
        Me.PictureDer = New System.Windows.Forms.PictureBox()
        Me.PictureIzq = New System.Windows.Forms.PictureBox()
        Me.PictureSupDer = New System.Windows.Forms.PictureBox()
        Me.PictureSupIzq = New System.Windows.Forms.PictureBox()
        Me.PictureSup = New System.Windows.Forms.PictureBox()
        Me.TableLayoutExterior.SuspendLayout()
        Me.TableLayoutContenido.SuspendLayout()
        CType(Me.PictureInfDer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureInf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureInfIzq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureDer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIzq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureSupDer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureSupIzq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureSup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutExterior
        '
        Me.TableLayoutExterior.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutExterior.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutExterior.ColumnCount = 3
        Me.TableLayoutExterior.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutExterior.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutExterior.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutExterior.Controls.Add(Me.TableLayoutContenido, 1, 1)
        Me.TableLayoutExterior.Controls.Add(Me.PictureInfDer, 2, 2)
        Me.TableLayoutExterior.Controls.Add(Me.PictureInf, 1, 2)
        Me.TableLayoutExterior.Controls.Add(Me.PictureInfIzq, 0, 2)
        Me.TableLayoutExterior.Controls.Add(Me.PictureDer, 2, 1)
        Me.TableLayoutExterior.Controls.Add(Me.PictureIzq, 0, 1)
        Me.TableLayoutExterior.Controls.Add(Me.PictureSupDer, 2, 0)
        Me.TableLayoutExterior.Controls.Add(Me.PictureSupIzq, 0, 0)
        Me.TableLayoutExterior.Controls.Add(Me.PictureSup, 1, 0)
        Me.TableLayoutExterior.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutExterior.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutExterior.Name = "TableLayoutExterior"
        Me.TableLayoutExterior.RowCount = 3
        Me.TableLayoutExterior.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutExterior.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutExterior.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutExterior.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutExterior.Size = New System.Drawing.Size(220, 45)
        Me.TableLayoutExterior.TabIndex = 0
        '
        'TableLayoutContenido
        '
        Me.TableLayoutContenido.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutContenido.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_centr
        Me.TableLayoutContenido.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutContenido.ColumnCount = 2
        Me.TableLayoutContenido.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutContenido.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutContenido.Controls.Add(Me.LabelLetra, 0, 0)
        Me.TableLayoutContenido.Controls.Add(Me.LabelTexto, 1, 0)
        Me.TableLayoutContenido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutContenido.Location = New System.Drawing.Point(7, 7)
        Me.TableLayoutContenido.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutContenido.Name = "TableLayoutContenido"
        Me.TableLayoutContenido.RowCount = 1
        Me.TableLayoutContenido.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutContenido.Size = New System.Drawing.Size(206, 31)
        Me.TableLayoutContenido.TabIndex = 10
        '
        'LabelLetra
        '
        Me.LabelLetra.BackColor = System.Drawing.Color.Transparent
        Me.LabelLetra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLetra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLetra.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelLetra.Location = New System.Drawing.Point(0, 0)
        Me.LabelLetra.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelLetra.Name = "LabelLetra"
        Me.LabelLetra.Size = New System.Drawing.Size(30, 31)
        Me.LabelLetra.TabIndex = 11
        Me.LabelLetra.Text = "U"
        Me.LabelLetra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTexto
        '
        Me.LabelTexto.BackColor = System.Drawing.Color.Transparent
        Me.LabelTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTexto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelTexto.Location = New System.Drawing.Point(30, 0)
        Me.LabelTexto.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTexto.Name = "LabelTexto"
        Me.LabelTexto.Size = New System.Drawing.Size(176, 31)
        Me.LabelTexto.TabIndex = 10
        Me.LabelTexto.Text = "Perfil de Suplementos"
        Me.LabelTexto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureInfDer
        '
        Me.PictureInfDer.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_inf_der
        Me.PictureInfDer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureInfDer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureInfDer.Location = New System.Drawing.Point(213, 38)
        Me.PictureInfDer.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureInfDer.Name = "PictureInfDer"
        Me.PictureInfDer.Size = New System.Drawing.Size(7, 7)
        Me.PictureInfDer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureInfDer.TabIndex = 8
        Me.PictureInfDer.TabStop = False
        '
        'PictureInf
        '
        Me.PictureInf.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_inf
        Me.PictureInf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureInf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureInf.Location = New System.Drawing.Point(7, 38)
        Me.PictureInf.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureInf.Name = "PictureInf"
        Me.PictureInf.Size = New System.Drawing.Size(206, 7)
        Me.PictureInf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureInf.TabIndex = 7
        Me.PictureInf.TabStop = False
        '
        'PictureInfIzq
        '
        Me.PictureInfIzq.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_inf_izq
        Me.PictureInfIzq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureInfIzq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureInfIzq.Location = New System.Drawing.Point(0, 38)
        Me.PictureInfIzq.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureInfIzq.Name = "PictureInfIzq"
        Me.PictureInfIzq.Size = New System.Drawing.Size(7, 7)
        Me.PictureInfIzq.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureInfIzq.TabIndex = 6
        Me.PictureInfIzq.TabStop = False
        '
        'PictureDer
        '
        Me.PictureDer.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_der
        Me.PictureDer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureDer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureDer.Location = New System.Drawing.Point(213, 7)
        Me.PictureDer.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureDer.Name = "PictureDer"
        Me.PictureDer.Size = New System.Drawing.Size(7, 31)
        Me.PictureDer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureDer.TabIndex = 5
        Me.PictureDer.TabStop = False
        '
        'PictureIzq
        '
        Me.PictureIzq.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_izq
        Me.PictureIzq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureIzq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureIzq.Location = New System.Drawing.Point(0, 7)
        Me.PictureIzq.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureIzq.Name = "PictureIzq"
        Me.PictureIzq.Size = New System.Drawing.Size(7, 31)
        Me.PictureIzq.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureIzq.TabIndex = 3
        Me.PictureIzq.TabStop = False
        '
        'PictureSupDer
        '
        Me.PictureSupDer.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_sup_der
        Me.PictureSupDer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureSupDer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureSupDer.Location = New System.Drawing.Point(213, 0)
        Me.PictureSupDer.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureSupDer.Name = "PictureSupDer"
        Me.PictureSupDer.Size = New System.Drawing.Size(7, 7)
        Me.PictureSupDer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureSupDer.TabIndex = 2
        Me.PictureSupDer.TabStop = False
        '
        'PictureSupIzq
        '
        Me.PictureSupIzq.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_sup_izq
        Me.PictureSupIzq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureSupIzq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureSupIzq.Location = New System.Drawing.Point(0, 0)
        Me.PictureSupIzq.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureSupIzq.Name = "PictureSupIzq"
        Me.PictureSupIzq.Size = New System.Drawing.Size(7, 7)
        Me.PictureSupIzq.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureSupIzq.TabIndex = 0
        Me.PictureSupIzq.TabStop = False
        '
        'PictureSup
        '
        Me.PictureSup.BackgroundImage = Global.CapaRecursos.My.Resources.ResourcesBotonGris.zbtn_gris_sup
        Me.PictureSup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureSup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureSup.Location = New System.Drawing.Point(7, 0)
        Me.PictureSup.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureSup.Name = "PictureSup"
        Me.PictureSup.Size = New System.Drawing.Size(206, 7)
        Me.PictureSup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureSup.TabIndex = 1
        Me.PictureSup.TabStop = False
        '
        'BotonGris
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TableLayoutExterior)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BotonGris"
        Me.Size = New System.Drawing.Size(220, 45)
        Me.TableLayoutExterior.ResumeLayout(False)
        Me.TableLayoutContenido.ResumeLayout(False)
        CType(Me.PictureInfDer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureInf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureInfIzq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureDer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIzq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureSupDer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureSupIzq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureSup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutExterior As TableLayoutPanel
    Friend WithEvents PictureInfDer As PictureBox
    Friend WithEvents PictureInf As PictureBox
    Friend WithEvents PictureInfIzq As PictureBox
    Friend WithEvents PictureIzq As PictureBox
    Friend WithEvents PictureSupDer As PictureBox
    Friend WithEvents PictureSupIzq As PictureBox
    Friend WithEvents PictureSup As PictureBox
    Friend WithEvents PictureDer As PictureBox
    Friend WithEvents TableLayoutContenido As TableLayoutPanel
    Friend WithEvents LabelLetra As System.Windows.Forms.Label
    Friend WithEvents LabelTexto As System.Windows.Forms.Label
End Class
