' Shows one message row at a time in a hidden-by-default user control, with its position in the
' list, sender, send time and text, and reports each user choice to the host through events that
' carry the message Id. The host calls MostrarMensaje to load a row, which stores it and its index
' and total, fills the labels and makes the control visible. Accept, hide and go-to-table hide the
' control again before raising their event. The forward and back buttons only raise events, so the
' host must answer them with another MostrarMensaje call.
Imports CapaRecursos
Imports Traducs.Traducs


Public Class zMsgTpv
    Inherits UserControl

#Region "Variables cargadas en el Constructor"
    ''' <summary>
    ''' Set only by MostrarMensaje; every button handler reads it.
    ''' </summary>
    Private xMsg As DsMensajesHandy.MensajeRow
    Private xNumMsg As Integer
    Private xTotalMsgs As Integer
#End Region

#Region "Eventos"
    Public Event Ocultar(IdMsg As Integer)
    Public Event Aceptar(IdMsg As Integer)
    Public Event IrMesa(Mesa As Decimal, Salon As Decimal, IdMsg As Integer)
    Public Event MensajeSiguiente(IdMsg As Integer)
    Public Event MensajeAnterior(IdMsg As Integer)
#End Region

#Region "Al Abrir"
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        TraducirFormulario()

        ' Only PonerMensaje makes the control visible, so no button can be clicked before a row is
        ' loaded.
        Visible = False
        LblNumMensajes.Text = ""
        LblNumMensajes.BackColor = Color.Navy
        LblParpadeo.Activo = False
        LblHora.Text = ""
        LblRemitente.Text = ""
        LblMensaje.Text = ""

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        BtnIrMesa.Visible = False
    End Sub
#End Region

#Region "Acciones de Envio"
    Public Sub MostrarMensaje(Msg As DsMensajesHandy.MensajeRow, NumMsg As Integer, TotalMsgs As Integer, DeshabilitarBotonIrMesa As Boolean)
        xMsg = Msg
        xNumMsg = NumMsg
        xTotalMsgs = TotalMsgs
        ' Enabled state is set here, while PonerMensaje separately sets visibility from the row's
        ' Mesa; the button needs both to work.
        If DeshabilitarBotonIrMesa Then
            Me.DeshabilitarBotonIrMesa()
        Else
            HabilitarBotonIrMesa()
        End If
        PonerNumeroMensajes()
        PonerMensaje()
    End Sub

    Public Sub NumeroTotalMensajes(TotalMsgs As Integer)
        ' PonerNumeroMensajes resets the colour to navy, so red is applied after it to flag the
        ' change, e.g. 2 / 3 becoming 2 / 4 in red until the next MostrarMensaje.
        If TotalMsgs <> xTotalMsgs Then
            xTotalMsgs = TotalMsgs
            PonerNumeroMensajes()
            LblNumMensajes.BackColor = Color.Red
        End If
    End Sub
    Public Sub HabilitarBotonIrMesa()
        BtnIrMesa.Enabled = True
    End Sub
    Public Sub DeshabilitarBotonIrMesa()
        BtnIrMesa.Enabled = False
    End Sub

    Private Sub PonerNumeroMensajes()
        ' Message 2 of 5 shows "2 / 5".
        LblNumMensajes.Text = String.Format("{0} / {1}", xNumMsg.ToString, xTotalMsgs.ToString)
        LblNumMensajes.BackColor = Color.Navy
    End Sub
    Private Sub PonerMensaje()
        ' Unread rows get the blinking label; read rows get a static uppercase text.
        If Not xMsg.Leido Then
            LblParpadeo.Text = Traduc(8213)
            LblParpadeo.Activo = True
        Else
            LblParpadeo.Text = Traduc(1642).ToUpper
            LblParpadeo.Activo = False
        End If
        LblHora.Value = xMsg.FechaHoraEnvio
        LblRemitente.Text = xMsg.Remitente.Trim
        LblMensaje.Text = xMsg.Texto.Trim
        ' A Mesa of zero or less hides the button.
        If xMsg.Mesa > 0 Then
            BtnIrMesa.Visible = True
        Else
            BtnIrMesa.Visible = False
        End If

        Visible = True
    End Sub

    Private Sub BtnAceptar_Click(sender As Object, e As EventArgs) Handles BtnAceptar.Click
        Visible = False
        RaiseEvent Aceptar(xMsg.Id)
    End Sub

    Private Sub BtnOcultar_Click(sender As Object, e As EventArgs) Handles BtnOcultar.Click
        Visible = False
        RaiseEvent Ocultar(xMsg.Id)
    End Sub
    Private Sub BtnIrMesa_Click(sender As Object, e As EventArgs) Handles BtnIrMesa.Click
        ' A disabled button raises nothing.
        If BtnIrMesa.Enabled Then
            Visible = False
            RaiseEvent IrMesa(xMsg.Mesa, xMsg.Salon, xMsg.Id)
        End If
    End Sub
#End Region

#Region "Cambiar de Mensaje"

    Private Sub BtnAdelante_Click(sender As Object, e As EventArgs) Handles BtnAdelante.Click
        RaiseEvent MensajeSiguiente(xMsg.Id)

    End Sub
    Private Sub BtnAtras_Click(sender As Object, e As EventArgs) Handles BtnAtras.Click
        RaiseEvent MensajeAnterior(xMsg.Id)

    End Sub
#End Region

#Region "Traducir Formulaio"
    ''' <summary>
    ''' Called from the constructor before the labels are cleared; overridable so derived controls
    ''' can add translations.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        BtnAceptar.Text = Traduc(575)
        Label3.Text = Traduc(8209)
        Label1.Text = Traduc(8211)
        BtnIrMesa.Text = Traduc(8212)
        LblParpadeo.Text = Traduc(8213)
        BtnOcultar.Text = Traduc(8214)
    End Sub
#End Region

End Class
