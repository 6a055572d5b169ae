''' <summary>
''' Back-office dialog for a SafePay cash device. Mostrar takes the device object, sets the buttons
''' from its status, starts a half-second timer and blocks in ShowDialog until the form closes. Each
''' action button calls one device operation and then runs TestStatusBotones, which the timer also
''' runs on every tick, so the buttons follow the cassette state. SP is shared by all handlers and
''' is set only from the start of Mostrar until ShowDialog returns.
''' </summary>
Public Class FormBackOffice_SafePay

    ''' <summary>
    ''' Set by Mostrar and cleared after the dialog closes; the handlers use it without checking for
    ''' Nothing.
    ''' </summary>
    Private SP As HAL_CashSafePay
    Private WithEvents MyTimer As Timer

    Sub New()
        ' Llamada requerida por el diseñador.
        InitializeComponent()
    End Sub

    Public Sub Mostrar(ByVal SP As HAL_CashSafePay)
        Me.SP = SP
        ' Sets the buttons before the form appears, so they are right before the first tick 500 ms
        ' later.
        TestStatusBotones()
        MyTimer = New Timer()
        MyTimer.Interval = 500
        MyTimer.Start()

        ' ShowDialog blocks until the form closes, so the cleanup below runs only after the dialog
        ' is gone.
        Me.ShowDialog()

        Me.SP = Nothing
        MyTimer = Nothing
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        ' Stops the status polling before the dialog closes.
        MyTimer.Stop()
        Me.Close()
    End Sub

    Private Sub btnOpenCover_Click(sender As Object, e As EventArgs) Handles btnOpenCover.Click
        SP.SafePay_OpenCover()
        TestStatusBotones()
    End Sub

    Private Sub btnReleaseCassette_Click(sender As Object, e As EventArgs) Handles btnReleaseFrontCassette.Click
        SP.SafePay_ReleaseFrontCassette()
        TestStatusBotones()
    End Sub

    Private Sub btnReleaseRearCassette_Click(sender As Object, e As EventArgs) Handles btnReleaseRearCassette.Click
        SP.SafePay_ReleaseRearCassette()
        TestStatusBotones()
    End Sub

    Private Sub TestStatusBotones()
        Try
            ' The status is read once and the same S goes to every check, so all buttons reflect a
            ' single reading.
            Dim S As Integer = SP.SafePay_Status()
            btnReleaseFrontCassette.Enabled = SP.SafePay_Status_CassetteFrontalOK(S)
            btnReleaseRearCassette.Enabled = SP.SafePay_Status_CassetteTraseroOK(S)
            ' All four dump buttons follow the front cassette check.
            btnDump0.Enabled = SP.SafePay_Status_CassetteFrontalOK(S)
            btnDump1.Enabled = SP.SafePay_Status_CassetteFrontalOK(S)
            btnDump2.Enabled = SP.SafePay_Status_CassetteFrontalOK(S)
            btnDump3.Enabled = SP.SafePay_Status_CassetteFrontalOK(S)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MyTimer_Tick(sender As Object, e As EventArgs) Handles MyTimer.Tick
        TestStatusBotones()
    End Sub

    Private Sub btnDump0_Click(sender As Object, e As EventArgs) Handles btnDump0.Click
        SP.SafePay_NoteTransfer(HAL_CashSafePay.DumpMode.Modo0_Total)
        TestStatusBotones()
    End Sub

    Private Sub btnDump1_Click(sender As Object, e As EventArgs) Handles btnDump1.Click
        SP.SafePay_NoteTransfer(HAL_CashSafePay.DumpMode.Modo1_BaseLevel)
        TestStatusBotones()
    End Sub

    Private Sub btnDump2_Click(sender As Object, e As EventArgs) Handles btnDump2.Click
        SP.SafePay_NoteTransfer(HAL_CashSafePay.DumpMode.Modo2_WorkLevel)
        TestStatusBotones()
    End Sub

    Private Sub btnDump3_Click(sender As Object, e As EventArgs) Handles btnDump3.Click
        SP.SafePay_NoteTransfer(HAL_CashSafePay.DumpMode.Modo3)
        TestStatusBotones()
    End Sub

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        SP.UserLogin()
    End Sub

    Private Sub btnLogOff_Click(sender As Object, e As EventArgs) Handles btnLogOff.Click
        SP.UserLogOff()
    End Sub

    Private Sub btnCashCount_Click(sender As Object, e As EventArgs) Handles btnCashCount.Click
        ' Using disposes the count form once its Mostrar returns; that form is given the same SP
        ' object.
        Using Form As New FormCashCount_SafePay
            Form.Mostrar(SP)
        End Using

    End Sub

End Class
