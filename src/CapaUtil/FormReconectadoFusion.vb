' Asks the user to confirm what follows a reconnection and turns the choice into an
' IGestorReconexion result. Seleccionar fills the warning, shows the form on top, then reads the
' DialogResult that either button handler sets before closing.
Imports Traducs.Traducs

Public Class FormReconectadoFusion

    Public Sub New()

        ' El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' Runs after InitializeComponent because it writes into controls that call creates.
        TraducirFormulario()

    End Sub
    Public Function Seleccionar(descConexion As String) As IGestorReconexion.resultado

        lblAviso.Text = String.Format(Traduc(5968), descConexion) + vbNewLine + Traduc(5969)

        Me.TopMost = True
        zInterCU.MostrarFormulario(Me, Nothing)
        ' Only OK maps to Aceptar; Cancel, or closing the window any other way, gives Cancelar.
        If Me.DialogResult = DialogResult.OK Then
            Return IGestorReconexion.resultado.Aceptar
        Else
            Return IGestorReconexion.resultado.Cancelar
        End If

    End Function
    Sub TraducirFormulario()

        Me.Text = Traduc(5727)
        lb_1.Text = "1. AL ACEPTAR SE MODIFICARÁN LOS CONTADORES DE LAS SERIES EN EL CENTRAL"
        lb_2.Text = "2. AL ACEPTAR SE LANZARÁ UN PROCESO PARA TRASPASAR AL CENTRAL LAS VENTAS REALIZADAS DURANTE LA DESCONEXIÓN"
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


End Class
