''' <summary>
''' Shows two lines of information under an elapsed-time clock. Configurar sets the text, records
''' the start moment and starts the timer; each tick turns the time since then into a
''' minutes:seconds label, and closing the form stops the timer.
''' </summary>
Public Class FormInfoConReloj
    Private MomentoInicial As Date
    Private Duracion As TimeSpan

    Public Sub Configurar(ByVal LineaInfo1 As String, ByVal LineaInfo2 As String)
        Me.Linea1.Text = LineaInfo1
        Me.Linea2.Text = LineaInfo2

        MomentoInicial = Date.Now
        Timer1.Interval = 500  'Cada 500 ms = 0,5 seg.
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Duracion = Date.Now.Subtract(MomentoInicial)

        ' Only the minutes and seconds parts are shown, each padded to two digits, so 65 seconds
        ' reads "01:05" and hours are dropped.
        Me.LabelReloj.Text = String.Format("{0}:{1}",
                                           Duracion.Minutes.ToString.PadLeft(2, "0"c),
                                           Duracion.Seconds.ToString.PadLeft(2, "0"c))
        Application.DoEvents()
    End Sub

    Private Sub FormInfoConReloj_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Stop()
        Timer1.Enabled = False

        My.Application.DoEvents()
    End Sub
End Class
