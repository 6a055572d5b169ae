' Dialog for choosing the floor look of the preview control SalonDemo: a built-in tile, a
' stretched or tiled image file, or a plain colour, plus texture detail and colour intensity set
' through two trackbars. On load it places the demo table TaulaDemo inside SalonDemo and copies
' SalonDemo's current intensity and detail into the trackbars. From then on, each trackbar change
' is pushed back to SalonDemo through the ValueChanged handlers, and the plus/minus buttons only
' move the trackbars. The caller reads the choice through DialogResult, set by the accept and
' cancel buttons.
Imports System.Math
Imports Traducs.Traducs

Public Class FormEleccionSuelo


    ''' <summary>
    ''' Lives only in this form; Load makes it a child of SalonDemo, and the texture trackbar and
    ''' image button change its size.
    ''' </summary>
    Dim TaulaDemo As New Taula 'DE DEMO
    ''' <summary>
    ''' Last texture detail as a fraction Value/Maximum; it keeps its start value of 1 until the
    ''' detail trackbar changes while the layout is Tile.
    ''' </summary>
    Dim valorTipoTextura As Double = 1


    Public Sub New()
        InitializeComponent() 'INICIALIZAR COMPONENTES DEL FORMULARIO
        ' Runs after InitializeComponent because it writes to controls that only exist from then
        ' on.
        TraducirFormulario() 'TRADUCIR EL FORMULARIO
    End Sub
    Private Sub ButtonAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonAceptar.Click
        ' DialogResult is set before Close so the caller's ShowDialog returns OK.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub ButtonCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub ButtonSuelo1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSuelo1.Click
        ' A transparent BackColor lets the tile show, and the Tile layout is what enables the
        ' detail trackbar handler and the tile colour button.
        SalonDemo.BackColor = Color.Transparent
        SalonDemo.BackgroundImageLayout = ImageLayout.Tile
        SalonDemo.zRecursoFondoSalon = Salon.EnumRecursosFondoSalon.Tile25
    End Sub
    Private Sub ButtonSuelo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSuelo2.Click
        SalonDemo.BackColor = Color.Transparent
        SalonDemo.BackgroundImageLayout = ImageLayout.Tile
        SalonDemo.zRecursoFondoSalon = Salon.EnumRecursosFondoSalon.TileBumb
    End Sub
    Private Sub ButtonImagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonImagen.Click
        If OpenFileDialogImagen.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' An OutOfMemoryException from the assignments is reported with a translated message;
            ' any assignment made before the failing one stays applied.
            Try
                SalonDemo.BackColor = Color.Transparent
                ' With Stretch, the detail trackbar handler does nothing until a tiled floor is
                ' chosen again.
                SalonDemo.BackgroundImageLayout = ImageLayout.Stretch
                SalonDemo.zRutaImagenFondo = OpenFileDialogImagen.FileName
                TaulaDemo.zTamanyo = Taula.enumTamanyoMesa.Tamanyo3
            Catch ex As System.OutOfMemoryException
                zInterCU.MessageBoxOk(Traduc(7161), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try

        End If
    End Sub
    Private Sub ButtonColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonColor.Click
        If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' The image path and built-in resource are cleared so the chosen plain colour is what
            ' shows; Suspend/ResumeLayout bracket the three changes.
            SalonDemo.SuspendLayout()
            SalonDemo.zRutaImagenFondo = Nothing
            Me.SalonDemo.zRecursoFondoSalon = Salon.EnumRecursosFondoSalon.Ninguno
            SalonDemo.BackColor = ColorDialog1.Color
            SalonDemo.ResumeLayout()
        End If
    End Sub
    Private Sub TrackBarDetalleTextura_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarDetalleTextura.ValueChanged
        If SalonDemo.BackgroundImageLayout = ImageLayout.Tile Then
            ' The slash gives a Double even for Integer operands: with Value 5 and Maximum 10 this
            ' stores 0.5.
            valorTipoTextura = TrackBarDetalleTextura.Value / TrackBarDetalleTextura.Maximum

            'DE DEMO
            Select Case TrackBarDetalleTextura.Value
                ' Values below 4 give Tamanyo1, 4 to 6 give Tamanyo2, and 7 or more give Tamanyo3.
                Case Is < 4
                    TaulaDemo.zTamanyo = Taula.enumTamanyoMesa.Tamanyo1
                Case Is < 7
                    TaulaDemo.zTamanyo = Taula.enumTamanyoMesa.Tamanyo2
                Case Else
                    TaulaDemo.zTamanyo = Taula.enumTamanyoMesa.Tamanyo3
            End Select
            SalonDemo.zDetalleTextura = valorTipoTextura
        End If
    End Sub
    Private Sub ButtonMenosDetalleTextura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonMenosDetalle.Click
        ' A step that would go below Minimum is skipped entirely rather than clamped, unlike the
        ' intensity buttons; a change raises ValueChanged, which updates SalonDemo.
        If TrackBarDetalleTextura.Value - TrackBarDetalleTextura.SmallChange >= TrackBarDetalleTextura.Minimum Then
            TrackBarDetalleTextura.Value -= TrackBarDetalleTextura.SmallChange
        End If
    End Sub
    Private Sub ButtonMasDetalleTextura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonMasDetalle.Click
        If TrackBarDetalleTextura.Value + TrackBarDetalleTextura.SmallChange <= TrackBarDetalleTextura.Maximum Then
            TrackBarDetalleTextura.Value += TrackBarDetalleTextura.SmallChange
        End If
    End Sub
    Private Sub TrackBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarIntensidadColor.ValueChanged
        ' Runs for every Value change, including the one made in Load; ButtonColorTextura_Click
        ' also uses this intensity as the colour's alpha.
        SalonDemo.zIntensidadColor = CShort(TrackBarIntensidadColor.Value)
    End Sub
    Private Sub ButtonMasIntensidad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonMasIntensidadColor.Click
        ' Clamps instead of skipping: with Value 250, SmallChange 10 and Maximum 255, the result
        ' is 255.
        If TrackBarIntensidadColor.Value + TrackBarIntensidadColor.SmallChange > TrackBarIntensidadColor.Maximum Then
            TrackBarIntensidadColor.Value = TrackBarIntensidadColor.Maximum
            Exit Sub
        End If
        TrackBarIntensidadColor.Value += TrackBarIntensidadColor.SmallChange
    End Sub
    Private Sub ButtonmMenosIntensidad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonMenosIntensidadColor.Click
        ' Mirror of the plus button: a step that would pass Minimum sets Value to Minimum.
        If TrackBarIntensidadColor.Value - TrackBarIntensidadColor.SmallChange < TrackBarIntensidadColor.Minimum Then
            TrackBarIntensidadColor.Value = TrackBarIntensidadColor.Minimum
            Exit Sub
        End If
        TrackBarIntensidadColor.Value -= TrackBarIntensidadColor.SmallChange
    End Sub
    Private Sub FormEleccionSuelo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'DE DEMO
        SalonDemo.zModoEdicion = False
        ' The table is added as a child before centring, since centring is done relative to its
        ' parent.
        SalonDemo.Controls.Add(TaulaDemo)
        TaulaDemo.zCentrarRespectoParent()

        TrackBarIntensidadColor.Value = SalonDemo.zIntensidadColor
        ' Converts SalonDemo's fraction back to a trackbar position, e.g. 0.5 with Maximum 10
        ' gives 5; setting Value fires the ValueChanged handlers.
        TrackBarDetalleTextura.Value = CInt(SalonDemo.zDetalleTextura * TrackBarDetalleTextura.Maximum)
        ColorDialog1.AnyColor = True
        OpenFileDialogImagen.InitialDirectory = zClsAplicacion.Rutas.Imagenes
        ' Two filter entries, common image types and all files, with translated labels.
        OpenFileDialogImagen.Filter = Traduc(6416) & " (JPG;JPEG;BMP;PNG;GIF)|*.GIF;*.JPG;*.BMP;*.JPEG;*.PNG|" & Traduc(5144) & " (*.*)|*.*"
    End Sub
    Private Sub ButtonColorTextura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonColorMosaico.Click
        ' Acts only when a background image exists and is tiled; otherwise the click does nothing.
        If Not SalonDemo.ImagenFondo() Is Nothing Then
            If SalonDemo.BackgroundImageLayout = ImageLayout.Tile Then
                If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    SalonDemo.SuspendLayout()
                    ' The current intensity becomes the alpha of the picked colour, so it must lie
                    ' within 0 to 255.
                    SalonDemo.BackColor = Color.FromArgb(SalonDemo.zIntensidadColor, ColorDialog1.Color)
                    SalonDemo.ResumeLayout()
                End If
            End If
        End If
    End Sub
    Private Sub ButtonPersonalizada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBotonNuevoMosaico.Click
        If OpenFileDialogImagen.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                SalonDemo.BackColor = Color.Transparent
                ' Same as the image button but tiles the file and leaves the table size unchanged.
                SalonDemo.BackgroundImageLayout = ImageLayout.Tile
                SalonDemo.zRutaImagenFondo = OpenFileDialogImagen.FileName
            Catch ex As System.OutOfMemoryException
                zInterCU.MessageBoxOk(Traduc(7161), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Captions come from Traduc by numeric key: accept and cancel get only their first letter
    ''' capitalised, all other captions are fully upper-cased.
    ''' </summary>
    Protected Sub TraducirFormulario()

        'TEXTOS
        ZBotonAceptar.Text = zClsString.PrimeraEnMayusculas(Traduc(575))
        ZBotonCancelar.Text = zClsString.PrimeraEnMayusculas(Traduc(577))
        ZBotonImagen.Text = Traduc(2014).ToUpper
        ZBotonColor.Text = Traduc(3090).ToUpper
        ZBotonColorMosaico.Text = Traduc(7151).ToUpper
        GroupBox3.Text = Traduc(7152).ToUpper
        Me.Text = Traduc(7153).ToUpper
        GroupBox4.Text = Traduc(7154).ToUpper
        GroupBox2.Text = Traduc(7155).ToUpper

        ZBotonNuevoMosaico.Text = Traduc(7156).ToUpper


        GroupBox1.Text = Traduc(3063).ToUpper

    End Sub

End Class
