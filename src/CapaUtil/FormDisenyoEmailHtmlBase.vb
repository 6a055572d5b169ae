' Edits an email design made of a subject and a message body, both as HTML, using a controller
' that loads and saves the design. The constructor only translates captions, so Init must run
' before the form is used: it builds the controller, applies its configuration to the inherited
' editor and prepares a field-picker dialog for the subject. Picking a field in that dialog closes
' it and inserts the controller's markup for the field at the subject caret. Help, save and exit
' requests raised by the subject editor go to the same actions as the form's own buttons.
Imports System.Windows.Forms
Imports Syncfusion.Windows.Forms

Public Class FormDisenyoEmailHtmlBase
    Inherits FormDisenyoHtmlBase

    Public Sub New()

        InitializeComponent()

        GroupBoxAsuntoEmail.Text = Traducs.Traducs.Traduc(17515)
        GrupBoxMensaje.Text = Traducs.Traducs.Traduc(17516)

        Me.toolTipBotones.SetToolTip(Me.insertarCampoAsociado_asunto, Traducs.Traducs.Traduc(17517))
    End Sub

    Private WithEvents _frmCampoAsociado_asunto As FormCampoAsociado
    Private _controller As ClsDisenyosEmailHtml

    Public Sub Init(mask As zModImpresionDeclaracions.enumMascaraNombreDisenyo, cadenaCodAplicacion As String)
        _controller = ClsDisenyosEmailHtml.CrearGeneradorMailParaEdicion(mask, cadenaCodAplicacion)
        Me.Text = _controller.TituloDisenyador

        SetConfiguracion(_controller)

        Me.asunto.Inicializar(False, False)

        _frmCampoAsociado_asunto = New FormCampoAsociado()
        _frmCampoAsociado_asunto.NombreCDS = _controller.RutaCDS
        _frmCampoAsociado_asunto.FiltroAplicacion = _controller.FiltroAplicacion
        _frmCampoAsociado_asunto.MascaraNombreDisenyo = _controller.MascaraDisenyo
        _frmCampoAsociado_asunto.StartPosition = FormStartPosition.Manual
        ' Places the picker inside the form's top-right corner: a form at X=100 and 800 wide with
        ' a 300-wide picker gives X=100+800-300-10=590, and Y is the form's top plus 10.
        _frmCampoAsociado_asunto.Location = New System.Drawing.Point(Me.Location.X + Me.Size.Width - _frmCampoAsociado_asunto.Width - 10, Me.Location.Y + 10)
        _frmCampoAsociado_asunto.Owner = Me

        ' Load errors are passed on to the caller. If the subject fails, the message is not loaded either.
        Try
            Me.asunto.BodyHTML = _controller.Asunto
            Me.htmlEditor.BodyHTML = _controller.Mensaje
        Catch ex As Exception
            Throw
        End Try

    End Sub

    Protected Overrides Sub AlGuardar()

        ' A Nothing body is sent as an empty string, so the controller always receives strings.
        Dim sAsunto As String = ""
        Dim sMensaje As String = ""
        If Not Me.asunto.BodyHTML Is Nothing Then
            sAsunto = Me.asunto.BodyHTML
        End If
        If Not Me.htmlEditor.BodyHTML Is Nothing Then
            sMensaje = Me.htmlEditor.BodyHTML
        End If

        ' The controller's result alone decides whether the success or the error message is shown.
        If _controller.GuardarDisenyo(sAsunto, sMensaje) Then
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(3448), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
        Else
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(11423), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
        End If
    End Sub

    Private Sub insertarCampoAsociado_asunto_Click(sender As Object, e As EventArgs) Handles insertarCampoAsociado_asunto.Click
        _frmCampoAsociado_asunto.ShowDialog()
    End Sub

    Private Sub frmCampoAsociado_asunto_InsertarCampo(ByVal Panel As zIImpresionElementos) Handles _frmCampoAsociado_asunto.InsertarCampo
        ' The picker is closed before the subject takes focus, so the insertion lands at the
        ' subject's caret.
        _frmCampoAsociado_asunto.Close()
        Me.asunto.DocumentFocus()
        Me.asunto.InsertarHtmlEnElementoActual_CambiaParrafosPorSpans(_controller.ObtenerCampoAsociado(Panel))
    End Sub

    Private Sub ayuda_MostrarAyuda() Handles asunto.MostrarAyuda
        Me.MostrarAyuda()
    End Sub

    Private Sub asunto_GuardarContenido() Handles asunto.GuardarContenido
        ' Saving from the subject editor follows the same path as the save button.
        Me.btnGuardar_Click(Nothing, Nothing)
    End Sub

    Private Sub asunto_Salir() Handles asunto.Salir
        Me.btnSalir_Click(Nothing, Nothing)
    End Sub

    Protected Overrides Sub MostrarAyuda()
        zClsAyuda.Mostrar(_controller.CodAyuda)
    End Sub
End Class
