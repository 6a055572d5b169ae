Imports CapaDatos.dsModosDePago

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MediaPlayerForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' The terminal's waiting screen: the background picture or video over the whole screen and
    ' the button that opens an order.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Poster = New System.Windows.Forms.PictureBox()
        Me.MediaPlayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TextImageButton = New CapaUtil.BotonTextoImagen()
        CType(Me.Poster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Poster
        '
        Me.Poster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Poster.Name = "Poster"
        Me.Poster.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Poster.TabStop = False
        '
        'MediaPlayer
        '
        Me.MediaPlayer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MediaPlayer.Name = "MediaPlayer"
        Me.MediaPlayer.Visible = False
        '
        'TextImageButton
        '
        Me.TextImageButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextImageButton.Name = "TextImageButton"
        Me.TextImageButton.Size = New System.Drawing.Size(1080, 120)
        Me.TextImageButton.TabIndex = 0
        Me.TextImageButton.Text = "PEDIR"
        '
        'MediaPlayerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1080, 695)
        Me.ControlBox = False
        Me.Controls.Add(Me.Poster)
        Me.Controls.Add(Me.MediaPlayer)
        Me.Controls.Add(Me.TextImageButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormReproductor"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Poster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextImageButton As CapaUtil.BotonTextoImagen
    Friend WithEvents MediaPlayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Poster As System.Windows.Forms.PictureBox
End Class
