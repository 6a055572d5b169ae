Imports System.Threading
''' <summary>
''' Modal dialog that runs the send on BackgroundWorker1 and shows its progress. It switches to a
''' single ACEPTAR button when the work ends.
''' </summary>
Public Class FormProgresoEnvios
    Public Enum TipoOperacion
        ActualizacionManual = 0
        ActualizacionAlCierre = 1
    End Enum
    Private GestorEnviosWeb As GestorEnviosInternet
    Private Operacion As TipoOperacion

    Private FechaPropuesta As DateTime
    Private SeriePropuesta As String

    Private Progreso As Progress(Of String)

    Private CerrarAutoSiOK As Boolean

    ' Declare cancellation token outside an async function only if you exit the function after the secondary tasks are complete.
    Private CanceladorProceso As CancellationTokenSource
    Private TareaSegundoPlano As Task

    Private MensajeFinal As String
    ''' <summary>
    ''' Poner proceso en segundo plano, si estuviera disponible esta prestación, en el Gestor de Envíos
    ''' </summary>
    Public Sub Seleccionar(ByVal GestorEnviosWeb As GestorEnviosInternet, ByVal Operacion As TipoOperacion, ByVal FechaPropuesta As Date, ByVal SeriePropuesta As String, Optional ByVal CerrarAutoSiOK As Boolean = False)
        Me.lblProgreso.Text = ""

        Me.GestorEnviosWeb = GestorEnviosWeb
        Me.Operacion = Operacion
        Me.FechaPropuesta = FechaPropuesta
        Me.SeriePropuesta = SeriePropuesta
        Me.CerrarAutoSiOK = CerrarAutoSiOK

        ' Introduced the idea of a background thread that captures the current UI context 
        ' and then posts methods to run relative to that context.
        Me.Progreso = New Progress(Of String)(AddressOf ActualizarProgreso)

        ' Progreso is created just above on the UI thread, so its reports are posted back to this
        ' thread. ShowDialog blocks until Close.
        Me.ShowDialog()
    End Sub

    Private Sub FormProgresoEnvios_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' If the user wants to cancel
        ' Set CanceladorProceso.IsCancellationRequested to True
        Me.CanceladorProceso = New CancellationTokenSource()

        ' Starting in Shown means the worker only runs once the dialog is visible.
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' An Operacion other than the two enum values calls neither method. MensajeFinal then
        ' keeps its previous value.
        Select Case Me.Operacion
            Case TipoOperacion.ActualizacionManual
                MensajeFinal = GestorEnviosWeb.ValidarInternetManual(Me.CanceladorProceso.Token, Me.Progreso)
            Case TipoOperacion.ActualizacionAlCierre
                MensajeFinal = GestorEnviosWeb.ValidarInternetAlCierre(Me.CanceladorProceso.Token, Me.Progreso)
        End Select

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Nothing also equals "" here, so a method returning Nothing counts as success. Any other
        ' text is shown as the error.
        If e.Error IsNot Nothing Then MensajeFinal = e.Error.Message
        If MensajeFinal = "" Then
            Icono.Image = My.Resources.Ico_Info
            Me.lblProgreso.Text = "PROCESO FINALIZADO" & vbCrLf
            ' Close runs only on success with CerrarAutoSiOK. The lines below still run on the
            ' closing form.
            If Me.CerrarAutoSiOK Then Me.Close()
        Else
            Icono.Image = My.Resources.Ico_Error
            Me.lblProgreso.Text = MensajeFinal
        End If

        Me.Icono.Visible = True
        Me.cmdCancelar.Visible = False
        ' ACEPTAR takes the place of the hidden CANCELAR button.
        Me.cmdAceptar.Location = Me.cmdCancelar.Location
        Me.cmdAceptar.Visible = True
    End Sub
    Private Sub ActualizarProgreso(ByVal valor As String)
        Me.lblProgreso.Text = valor

        ' Pumps pending messages so the text box repaints between reports.
        Application.DoEvents()
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' This only signals the token, and the Gestor methods decide when to stop.
        ' RunWorkerCompleted still runs afterwards and shows MensajeFinal.
        Me.CanceladorProceso.Cancel()
    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        Me.Close()
    End Sub
End Class
