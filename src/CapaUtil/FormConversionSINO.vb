' Asks the user to confirm a data conversion between two databases, then runs it and reports how
' it went. confirmar_conversion stores the connection and database names in fields and shows the
' form. The Accept handler later reads those fields to run the conversion. Status events from the
' conversion update a label and are written to the log. The convertido flag carries the outcome
' back to confirmar_conversion once the form closes.
Imports System.Windows.Forms
Imports Traducs.Traducs

Public Class FormConversionSINO
    Inherits FormBaseVisualConPie

    Dim conexion As String
    Dim bd1, bd2 As String
    ''' <summary>
    ''' Stays False unless a conversion returned an empty string, so Cancel, Escape and failures all
    ''' count as not converted.
    ''' </summary>
    Dim convertido As Boolean = False
    Dim EsCopia As Boolean

    ''' <summary>
    ''' WithEvents lets Estado receive estado_conversion while a conversion runs.
    ''' </summary>
    WithEvents ConversionDatos As zClsConversionDatos

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        TraducirFormulario()
    End Sub

    Private Sub Btn_cancelar_Click(sender As Object, e As EventArgs) Handles btn_cancelar.Click
        Me.Close()
    End Sub

    Private Sub Btn_aceptar_Click(sender As Object, e As EventArgs) Handles btn_aceptar.Click

        Dim resultado As String

        ' Both buttons are hidden for the rest of the conversion, which ends by closing the form.
        btn_aceptar.Visible = False
        btn_cancelar.Visible = False

        ConversionDatos = New zClsConversionDatos()

        If EsCopia Then
            resultado = ConversionDatos.Convertir_De_Copia(conexion, bd1, bd2, True)
        Else
            resultado = ConversionDatos.Convertir_TODO(conexion, bd1, bd2, True)

        End If

        ' An empty result means success; any text is the error message shown to the user.
        If resultado.Length > 0 Then
            convertido = False
            zInterCU.MessageBoxOk(resultado, zMsgBox.EstiloBasico.Medio, 0, False)
        Else
            convertido = True
            zInterCU.MessageBoxRENVEREL(Traduc(5745), "", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1,
                                    zMsgBox.EstiloBasico.Medio, 0, False)
        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns "" on success, otherwise the translated cancellation text.
    ''' </summary>
    Public Function confirmar_conversion(cad_conex As String, bd_nueva As String, bd_antigua As String, ocultar As Boolean, Optional copia As Boolean = False) As String

        conexion = cad_conex
        bd1 = bd_nueva
        bd2 = bd_antigua
        EsCopia = copia

        If ocultar Then
            zClsAplicacion.OcultarSplash()
        End If

        zInterCU.MostrarFormulario(Me, Nothing)

        If convertido = False Then
            confirmar_conversion = Traduc(5316) 'Operación cancelada.
        Else
            ' The splash is shown again only on success, and only if it was hidden at the start.
            If ocultar Then
                zClsAplicacion.MostrarSplash()
            End If

            confirmar_conversion = ""
        End If
    End Function

    Private Sub Estado(estado As String) Handles ConversionDatos.estado_conversion

        lb_estado.Text = estado
        ' Refresh repaints the form so each new status appears at once.
        Refresh()
        zClsConversionDatos.Escribir_log(zClsAplicacion.Rutas.Logs, estado)

    End Sub

    Private Sub FormConversionSINO_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Enter Then 'ACEPTAR
            If btn_aceptar.Enabled Then
                Btn_aceptar_Click(sender, e)
            End If
            e.Handled = True
        ElseIf e.KeyCode = Keys.Escape Then
            If btn_cancelar.Enabled Then
                Btn_cancelar_Click(sender, e)
            End If
            e.Handled = True
        End If

    End Sub

    Protected Sub TraducirFormulario()
        Me.Text = Traduc(5727) '¡ A T E N C I Ó N !
        btn_aceptar.Text = Traduc(575)
        btn_cancelar.Text = Traduc(577)
        lblAviso.Text = Traduc(10613)
    End Sub

End Class
