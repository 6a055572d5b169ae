<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class SplashScreen
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub
    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Overloads Protected Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
    Friend WithEvents ApplicationTitleLabel As System.Windows.Forms.Label
    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DetailsLayout As System.Windows.Forms.TableLayoutPanel

    Friend WithEvents StatusText As System.Windows.Forms.Label
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen))
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel
        Me.DetailsLayout = New System.Windows.Forms.TableLayoutPanel
        Me.StatusText = New System.Windows.Forms.Label
        Me.VersionLabel = New System.Windows.Forms.Label
        Me.CopyrightLabel = New System.Windows.Forms.Label
        Me.LogoPicture = New System.Windows.Forms.PictureBox
        Me.ApplicationTitleLabel = New System.Windows.Forms.Label
        Me.MainLayout.SuspendLayout()
        Me.DetailsLayout.SuspendLayout()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainLayoutPanel
        '
        Me.MainLayout.BackColor = System.Drawing.Color.Transparent
        Me.MainLayout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainLayout.ColumnCount = 2
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 243.0!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 253.0!))
        Me.MainLayout.Controls.Add(Me.DetailsLayout, 1, 1)
        Me.MainLayout.Controls.Add(Me.ApplicationTitleLabel, 1, 0)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Location = New System.Drawing.Point(0, 0)
        Me.MainLayout.Name = "MainLayoutPanel"
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 205.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.MainLayout.Size = New System.Drawing.Size(496, 303)
        Me.MainLayout.TabIndex = 0
        '
        'DetailsLayoutPanel
        '
        Me.DetailsLayout.BackColor = System.Drawing.Color.Transparent
        Me.DetailsLayout.ColumnCount = 1
        Me.DetailsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 247.0!))
        Me.DetailsLayout.Controls.Add(Me.StatusText, 0, 2)
        Me.DetailsLayout.Controls.Add(Me.VersionLabel, 0, 0)
        Me.DetailsLayout.Controls.Add(Me.CopyrightLabel, 0, 1)
        Me.DetailsLayout.Controls.Add(Me.LogoPicture, 0, 3)
        Me.DetailsLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsLayout.Location = New System.Drawing.Point(246, 208)
        Me.DetailsLayout.Name = "DetailsLayoutPanel"
        Me.DetailsLayout.RowCount = 4
        Me.DetailsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.DetailsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.DetailsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.34!))
        Me.DetailsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DetailsLayout.Size = New System.Drawing.Size(247, 92)
        Me.DetailsLayout.TabIndex = 1
        '
        'LabelEstado
        '
        Me.StatusText.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StatusText.BackColor = System.Drawing.Color.Transparent
        Me.StatusText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.StatusText.Location = New System.Drawing.Point(3, 48)
        Me.StatusText.Name = "LabelEstado"
        Me.StatusText.Size = New System.Drawing.Size(241, 19)
        Me.StatusText.TabIndex = 3
        Me.StatusText.Text = "Iniciando aplicación..."
        '
        'Version
        '
        Me.VersionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.VersionLabel.Location = New System.Drawing.Point(3, 4)
        Me.VersionLabel.Name = "Version"
        Me.VersionLabel.Size = New System.Drawing.Size(241, 15)
        Me.VersionLabel.TabIndex = 1
        Me.VersionLabel.Text = "Versión {0}.{1:00}"
        Me.VersionLabel.Visible = False
        '
        'Copyright
        '
        Me.CopyrightLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CopyrightLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopyrightLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyrightLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.CopyrightLabel.Location = New System.Drawing.Point(3, 25)
        Me.CopyrightLabel.Name = "Copyright"
        Me.CopyrightLabel.Size = New System.Drawing.Size(241, 19)
        Me.CopyrightLabel.TabIndex = 2
        Me.CopyrightLabel.Text = "(c) 2007 Lornero S.L."
        '
        'PictureBox1
        '
        Me.LogoPicture.Image = My.Resources.Resources.cln
        Me.LogoPicture.Location = New System.Drawing.Point(3, 73)
        Me.LogoPicture.Name = "PictureBox1"
        Me.LogoPicture.Size = New System.Drawing.Size(143, 13)
        Me.LogoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LogoPicture.TabIndex = 4
        Me.LogoPicture.TabStop = False
        '
        'ApplicationTitle
        '
        Me.ApplicationTitleLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ApplicationTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitleLabel.Font = New System.Drawing.Font("Arial", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.ApplicationTitleLabel.Location = New System.Drawing.Point(246, 170)
        Me.ApplicationTitleLabel.Name = "ApplicationTitle"
        Me.ApplicationTitleLabel.Size = New System.Drawing.Size(247, 35)
        Me.ApplicationTitleLabel.TabIndex = 0
        Me.ApplicationTitleLabel.Text = "BDP-NET"
        Me.ApplicationTitleLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SplashScrn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(496, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScrn"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainLayout.ResumeLayout(False)
        Me.DetailsLayout.ResumeLayout(False)
        Me.DetailsLayout.PerformLayout()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
