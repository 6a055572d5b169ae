' Disconnection dialog that shows the given error message, stays above other windows and records
' which button the user pressed before closing. The caller shows it, then reads
' ResultadoDesconexion to choose between exiting, retrying or switching to a temporary local
' connection.
Option Explicit On

Public Class FormDesconexionAviso
    ''' <summary>
    ''' Starts as Salir, so closing the form any way other than the retry or temporary-local buttons
    ''' reports exit to the caller.
    ''' </summary>
    Private _ResultadoDesconexion As IGestorReconexion.ResultadoDesconexionMaster = IGestorReconexion.ResultadoDesconexionMaster.Salir
    Public Sub New(caderror As String)
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Runs after InitializeComponent because it sets text on controls that call creates.
        TraducirFormulario()
        LabelMsgError.Text = caderror
        Me.TopMost = True
    End Sub

    Public ReadOnly Property ResultadoDesconexion As IGestorReconexion.ResultadoDesconexionMaster
        Get
            Return _ResultadoDesconexion
        End Get
    End Property

    Private Sub Btn_cancelar_Click(sender As System.Object, e As System.EventArgs) Handles btn_cancelar.Click
        _ResultadoDesconexion = IGestorReconexion.ResultadoDesconexionMaster.Salir
        Close()
    End Sub
    Private Sub Btn_UdLocalTemporal_Click(sender As System.Object, e As System.EventArgs) Handles btn_UdLocalTemporal.Click
        _ResultadoDesconexion = IGestorReconexion.ResultadoDesconexionMaster.NuevaConexionLocalTemporal
        Close()
    End Sub
    Private Sub BotonReintentar_Click(sender As System.Object, e As System.EventArgs) Handles BotonReintentar.Click
        _ResultadoDesconexion = IGestorReconexion.ResultadoDesconexionMaster.Reintentar
        Close()
    End Sub

    Protected Sub TraducirFormulario()
        ' The button caption spans two lines: one translated text, then a second translated text
        ' in parentheses.
        btn_UdLocalTemporal.Text = Traducs.Traducs.Traduc(5806) + vbCrLf + String.Format("({0})", Traducs.Traducs.Traduc(13808))
        btn_cancelar.Text = Traducs.Traducs.Traduc(608)
        Me.Text = Traducs.Traducs.Traduc(5727)
        LabelMsgReintentar.Text = Traducs.Traducs.Traduc(20414)
        LabelMsgUnidadTemporal.Text = Traducs.Traducs.Traduc(20416)
    End Sub

    Private Sub PanelPie_Paint(sender As Object, e As PaintEventArgs) Handles PanelPie.Paint

    End Sub
End Class
