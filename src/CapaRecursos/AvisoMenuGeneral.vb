''' <summary>
''' Un aviso del contenedor de avisos del menú general: el título sobre su imagen, la descripción
''' sobre la suya y la curva a la derecha. Un clic en cualquiera de sus partes es un clic del aviso.
''' </summary>
Public Class AvisoMenuGeneral : Inherits UserControl

    Private ReadOnly LabelTitulo As New Label With {.Dock = DockStyle.Left, .AutoSize = True, .TextAlign = ContentAlignment.MiddleCenter,
        .BackgroundImage = My.Resources.ResourcesAvisoMenuGeneral.aviso_titulo, .BackgroundImageLayout = ImageLayout.Stretch}
    Private ReadOnly LabelDescripcion As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft,
        .BackgroundImage = My.Resources.ResourcesAvisoMenuGeneral.aviso_descripcion, .BackgroundImageLayout = ImageLayout.Stretch}
    Private ReadOnly PictureCurva As New PictureBox With {.Dock = DockStyle.Right, .Width = 12,
        .BackgroundImage = My.Resources.ResourcesAvisoMenuGeneral.aviso_curva_derecha, .BackgroundImageLayout = ImageLayout.Stretch}

    Public ReadOnly Property IdAviso As String

    Public Sub New(IdAviso As String)
        Me.IdAviso = IdAviso
        Me.Height = 30
        Controls.AddRange(New Control() {LabelDescripcion, PictureCurva, LabelTitulo})
        For Each Parte As Control In Controls
            AddHandler Parte.Click, Sub() OnClick(EventArgs.Empty)
        Next
    End Sub

    Public Property TextoTitulo As String
        Get
            Return LabelTitulo.Text
        End Get
        Set(value As String)
            LabelTitulo.Text = value
        End Set
    End Property

    Public Property TextoDescripcion As String
        Get
            Return LabelDescripcion.Text
        End Get
        Set(value As String)
            LabelDescripcion.Text = value
        End Set
    End Property
End Class
