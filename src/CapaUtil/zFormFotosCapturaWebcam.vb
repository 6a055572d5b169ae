' Lets the user get one image, either as a snapshot from the webcam preview or by picking a file,
' and hands it back to the caller. Capturar stores the search folder, shows the form through
' zInterCU.MostrarFormulario, and then returns whatever the button handlers left in mImagen. The
' preview starts when the form is shown. All three buttons stop it in CerrarFormulario before
' closing.
Imports Traducs.Traducs

Public Class zFormFotosCapturaWebcam

    Private mRutaBusqueda As String

    Private mImagen As Image


    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Traduccion de los controles del formulario
        TraducirFormulario()

    End Sub


    Public Function ExisteCapturador() As Boolean

        ' A negative OrigenDeVideo counts as no capture device; zero or above counts as one being
        ' present.
        If Me.CtrlWebcam1.OrigenDeVideo >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Capturar(RutaBusqueda As String) As Image
        mRutaBusqueda = RutaBusqueda

        zInterCU.MostrarFormulario(Me, Nothing)
        Return mImagen
    End Function


    Private Sub zFrmCapturaWebcam_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CtrlWebcam1.VerVideoStart()
    End Sub


    Private Sub btnFoto_Click(sender As Object, e As EventArgs) Handles btnFoto.Click
        mImagen = CtrlWebcam1.CapturarImagen

        ' If the capture yields Nothing, the form stays open so the user can retry or choose
        ' another option.
        If mImagen IsNot Nothing Then
            CerrarFormulario()
        End If
    End Sub

    Private Sub btnBuscarFichero_Click(sender As Object, e As EventArgs) Handles btnBuscarFichero.Click
        ' mRutaBusqueda is only set by Capturar, so this handler depends on the form having been
        ' opened through it.
        mImagen = ClsFotografia.CapturarDeFichero(mRutaBusqueda)
        If mImagen IsNot Nothing Then
            CerrarFormulario()
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        ' Clearing the image makes Capturar return Nothing, even if an earlier call on this
        ' instance left an image behind.
        mImagen = Nothing
        CerrarFormulario()
    End Sub

    Private Sub CerrarFormulario()
        ' Every button path comes through here, so the preview started in Shown is stopped before
        ' the form closes.
        CtrlWebcam1.VerVideoStop()
        Me.Close()

    End Sub




    '****************   TRADUCCION DEL FORMULARIO **********************
    Protected Sub TraducirFormulario()

        Me.btnBuscarFichero.Text = Traduc(631).ToUpper
        Me.btnCancelar.Text = Traduc(577).ToUpper
        Me.btnFoto.Text = Traduc(7250)

   
    End Sub

End Class
