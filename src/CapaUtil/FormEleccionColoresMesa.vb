' Dialog for choosing the colours a dining-room table shows when occupied, when a receipt has been
' issued and when it is paid, plus whether diner counts and occupancy time are displayed, with a
' live preview on a demo room holding one demo table. The caller loads a room's settings with
' AsignarSalon, the user edits them through colour dialogs and check boxes, and after the dialog
' closes the caller can copy the chosen values back with EstablecerParametrosEnSalon. Every edit
' is written to both SalonDemo and TaulaDemo, because the table keeps its own copies of the
' colours and display flags.
Imports CapaRecursos
Imports Infragistics.Win

Public Class FormEleccionColoresMesa : Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Preview table, created with the form and placed inside SalonDemo during OnLoad.
    ''' </summary>
    Dim TaulaDemo As New Taula

    Public Sub New()
        MyBase.New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        
        ' Runs after InitializeComponent because it writes the Text of controls the designer code
        ' creates.
        TraducirFormulario()
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)

        SalonDemo.zModoEdicion = False

        ' The table is added to SalonDemo before it is sized and centred, so centring relative to
        ' its parent has a parent to work with.
        SalonDemo.Controls.Add(TaulaDemo)
        TaulaDemo.zTamanyo = Taula.enumTamanyoMesa.Tamanyo3
        TaulaDemo.zCentrarRespectoParent()

        ColorDialog1.AnyColor = True

        OpenFileDialogImagen.InitialDirectory = zClsAplicacion.Rutas.Imagenes
        ' The filter is made of description|pattern pairs: the first pair offers the listed image
        ' types, the second offers all files.
        OpenFileDialogImagen.Filter = Traducs.Traducs.Traduc(6416) & " (JPG;JPEG;BMP;PNG;GIF)|*.GIF;*.JPG;*.BMP;*.JPEG;*.PNG|" & Traducs.Traducs.Traduc(5144) & " (*.*)|*.*"

    End Sub

    Private Sub ButtonAceptar_Click(sender As Object, e As EventArgs) Handles ZBotonAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonCancelar_Click(sender As Object, e As EventArgs) Handles ZBotonCancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Background settings are copied in only so the preview looks like the real room;
    ''' EstablecerParametrosEnSalon never writes them back.
    ''' </summary>
    Public Sub AsignarSalon(salon As Salon)
        SalonDemo.BackgroundImageLayout = salon.BackgroundImageLayout
        SalonDemo.zRutaImagenFondo = salon.zRutaImagenFondo
        SalonDemo.zRecursoFondoSalon = salon.zRecursoFondoSalon
        SalonDemo.BackColor = salon.BackColor
        SalonDemo.zIntensidadColor = salon.zIntensidadColor
        SalonDemo.zDetalleTextura = salon.zDetalleTextura
        SalonDemo.zColorOcupada = salon.zColorOcupada
        SalonDemo.zColorComprobante = salon.zColorComprobante
        SalonDemo.zColorFacturada = salon.zColorFacturada
        SalonDemo.MostrarComensalesSentados = salon.MostrarComensalesSentados
        SalonDemo.MostrarTiempoOcupacionMesa = salon.MostrarTiempoOcupacionMesa

        TaulaDemo.zColorOcupada = salon.zColorOcupada
        TaulaDemo.zColorComprobante = salon.zColorComprobante
        TaulaDemo.zColorFacturada = salon.zColorFacturada

        ButtonColorOcupada.BackColor = salon.zColorOcupada
        ButtonColorComprobante.BackColor = salon.zColorComprobante
        ButtonColorPagos.BackColor = salon.zColorFacturada

        ' Setting Checked raises CheckedChanged only when the value differs from the current one,
        ' and the handlers below then update the demo room and table.
        CheckBoxMostrarComensales.Checked = salon.MostrarComensalesSentados
        CheckBoxMostrarTiempoOcupacion.Checked = salon.MostrarTiempoOcupacionMesa

    End Sub

    ''' <summary>
    ''' Writes back only the three colours and the two display flags, read from SalonDemo, which
    ''' every handler in this form keeps up to date.
    ''' </summary>
    Public Sub EstablecerParametrosEnSalon(salon As Salon)
        salon.zColorOcupada = SalonDemo.zColorOcupada
        salon.zColorComprobante = SalonDemo.zColorComprobante
        salon.zColorFacturada = SalonDemo.zColorFacturada
        salon.MostrarComensalesSentados = SalonDemo.MostrarComensalesSentados
        salon.MostrarTiempoOcupacionMesa = SalonDemo.MostrarTiempoOcupacionMesa
    End Sub

    Private Sub ButtonColorOcupada_Click(sender As Object, e As EventArgs) Handles ButtonColorOcupada.Click
        ' The dialog starts at the colour currently on the button, and cancelling it leaves the
        ' button, room and table unchanged.
        ColorDialog1.Color = ButtonColorOcupada.BackColor
        If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' SuspendLayout and ResumeLayout group the colour and state changes into one layout
            ' pass of the preview.
            SalonDemo.SuspendLayout()
            ButtonColorOcupada.BackColor = ColorDialog1.Color
            SalonDemo.zColorOcupada = ColorDialog1.Color
            TaulaDemo.zColorOcupada = SalonDemo.zColorOcupada

            ' The table is put into the state that shows this colour (occupied only), so the user
            ' sees the result right away.
            TaulaDemo.zOcupada = True
            TaulaDemo.zComprobante = False
            TaulaDemo.zFacturada = False

            SalonDemo.ResumeLayout()
        End If
    End Sub

    Private Sub ButtonColorComprobante_Click(sender As Object, e As EventArgs) Handles ButtonColorComprobante.Click
        ColorDialog1.Color = ButtonColorComprobante.BackColor
        If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            SalonDemo.SuspendLayout()
            ButtonColorComprobante.BackColor = ColorDialog1.Color
            SalonDemo.zColorComprobante = ColorDialog1.Color
            TaulaDemo.zColorComprobante = SalonDemo.zColorComprobante

            ' Occupied with receipt issued, which is the state that shows the receipt colour.
            TaulaDemo.zOcupada = True
            TaulaDemo.zComprobante = True
            TaulaDemo.zFacturada = False

            SalonDemo.ResumeLayout()
        End If
    End Sub

    Private Sub ButtonPagos_Click(sender As Object, e As EventArgs) Handles ButtonColorPagos.Click
        ColorDialog1.Color = ButtonColorPagos.BackColor
        If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            SalonDemo.SuspendLayout()
            ButtonColorPagos.BackColor = ColorDialog1.Color
            SalonDemo.zColorFacturada = ColorDialog1.Color
            TaulaDemo.zColorFacturada = SalonDemo.zColorFacturada

            ' Occupied and paid, without a receipt, which is the state that shows the paid colour.
            TaulaDemo.zOcupada = True
            TaulaDemo.zComprobante = False
            TaulaDemo.zFacturada = True

            SalonDemo.ResumeLayout()
        End If
    End Sub

    Private Sub CheckBoxMostrarComensales_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMostrarComensales.CheckedChanged
        SalonDemo.SuspendLayout()
        SalonDemo.MostrarComensalesSentados = CheckBoxMostrarComensales.Checked
        TaulaDemo.zMostrarComensalesSentados = CheckBoxMostrarComensales.Checked
        ' When checked, the table gets 88 diners and is marked occupied so the count is visible;
        ' when unchecked, the count returns to 0 but the table stays occupied.
        If TaulaDemo.zMostrarComensalesSentados = True Then
            TaulaDemo.zComensalesSentados = 88
            TaulaDemo.zOcupada = True
        Else
            TaulaDemo.zComensalesSentados = 0
        End If
        SalonDemo.ResumeLayout()
    End Sub

    Private Sub CheckBoxMostrarTiempoOcupacion_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMostrarTiempoOcupacion.CheckedChanged
        SalonDemo.SuspendLayout()
        SalonDemo.MostrarTiempoOcupacionMesa = CheckBoxMostrarTiempoOcupacion.Checked
        TaulaDemo.zMostrarTiempoOcupacionMesa = CheckBoxMostrarTiempoOcupacion.Checked
        ' Same pattern as the diner count: a time of 01:40 on an occupied table when checked, and
        ' an empty time when unchecked.
        If TaulaDemo.zMostrarTiempoOcupacionMesa = True Then
            TaulaDemo.zTiempoOcupacion = "01:40"
            TaulaDemo.zOcupada = True
        Else
            TaulaDemo.zTiempoOcupacion = ""
        End If
        SalonDemo.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Labels come from numeric keys in Traducs; the title and both buttons are shown in upper
    ''' case.
    ''' </summary>
    Protected Sub TraducirFormulario()
        ZBotonAceptar.Text = Traducs.Traducs.Traduc(575).ToUpper
        ZBotonCancelar.Text = Traducs.Traducs.Traduc(577).ToUpper
        Me.Text = Traducs.Traducs.Traduc(15992).ToUpper
        GroupBoxComprobanteEmitido.Text = Traducs.Traducs.Traduc(15084)
        GroupBoxMesaOcupada.Text = Traducs.Traducs.Traduc(15085)
        GroupBoxPrevisualizacion.Text = Traducs.Traducs.Traduc(3063)
        CheckBoxMostrarComensales.Text = Traducs.Traducs.Traduc(15993)
        CheckBoxMostrarTiempoOcupacion.Text = "Mostrar Tiempo Ocupación"
    End Sub

End Class
