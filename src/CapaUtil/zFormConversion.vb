''' <summary>
''' Runs a zClsAplicacion.Conversion while showing its progress in a form.
''' VisualizaProgresoConversion stores the conversion, shows the form through
''' zInterCU.MostrarFormulario and returns the error text the conversion produced. When the form
''' appears, the Shown handler runs TransformarDatos under a wait cursor and then closes the form.
''' While it runs, the conversion raises events that write messages and progress to two labels, ask
''' OK/Cancel questions, and poll HayQueCancelar, which the Cancelar button sets.
''' </summary>
Public Class zFormConversion
    Private WithEvents OC As zClsAplicacion.Conversion

    Private sError As String
    Private HayQueCancelar As Boolean

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        TraducirFormulario()
    End Sub

    Public Function VisualizaProgresoConversion(ByVal xOC As zClsAplicacion.Conversion) As String
        ' OC has to be set before the form is shown because the Shown handler calls into it;
        ' assigning this WithEvents field also attaches the handlers below.
        OC = xOC

        lblAviso.BorderStyle = BorderStyle.None
        lblProgreso.BorderStyle = BorderStyle.None

        zInterCU.MostrarFormulario(Me, Nothing)

        ' Returns the text stored by the Shown handler, which stays Nothing if the conversion
        ' never ran.
        VisualizaProgresoConversion = sError
    End Function

    Private Sub zFormConversion_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.Cursor = Cursors.WaitCursor
        'Graba los datos
        sError = OC.TransformarDatos()

        Me.Cursor = Cursors.Default
        'Cerramos la ventana
        Me.Close()
    End Sub

    Private Sub OC_ComprobarSiCancelar(ByRef b As Boolean) Handles OC.ComprobarSiCancelar
        b = HayQueCancelar
    End Sub

    Private Sub OC_MostrarMensaje(ByVal s As String) Handles OC.MostrarMensaje
        zMostrarMensaje(s)
    End Sub

    Private Sub OC_MostrarAvisoConRespuesta(ByVal s As String, ByRef Respuesta As zClsAplicacion.Conversion.TipoRespuestaUsuario) Handles OC.MostrarAvisoConRespuesta
        Dim res As DialogResult

        zInterCU.MessageBoxQuestion(s, MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, res, zMsgBox.EstiloBasico.Medio, 0, False)

        ' Any result other than OK counts as Cancelar.
        If res = DialogResult.OK Then
            Respuesta = zClsAplicacion.Conversion.TipoRespuestaUsuario.Aceptar
        Else
            Respuesta = zClsAplicacion.Conversion.TipoRespuestaUsuario.Cancelar
        End If
    End Sub

    Private Sub OC_MostrarProgreso(ByVal s As String, ByRef Cancelar As Boolean) Handles OC.MostrarProgreso
        zMostrarProgreso(s)

        Cancelar = HayQueCancelar
    End Sub

    Private Sub zMostrarMensaje(ByVal s As String)
        lblAviso.Text = s
        lblAviso.Refresh()
        ' DoEvents lets pending messages run during the long synchronous conversion, which is how
        ' a click on Cancelar can get through and set HayQueCancelar.
        Application.DoEvents()
    End Sub

    Private Sub zMostrarProgreso(ByVal s As String)
        lblProgreso.Text = s
        lblProgreso.Refresh()
        Application.DoEvents()
    End Sub

    Private Sub Cancelar_Click(sender As Object, e As EventArgs) Handles Cancelar.Click
        ' Only the flag changes here; the conversion stops only when it next asks through
        ' ComprobarSiCancelar or MostrarProgreso, and nothing resets the flag.
        HayQueCancelar = True
    End Sub

    ' En esta funcion se cargan las cadenas traducidas
    Protected Sub TraducirFormulario()
        ' Called from the constructor after InitializeComponent, since the controls must exist
        ' before their text is set.
        Cancelar.Text = Traducs.Traducs.Traduc(577)
        Me.Text = Traducs.Traducs.Traduc(6535)
    End Sub
End Class
