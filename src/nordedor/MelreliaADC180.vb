' Reads weight lines from a serial scale at 115200 baud and forwards changed weights to the shared
' display_serialport object. Each DataReceived event appends incoming text to recebido. On every
' third event the buffer is split into lines: the incomplete tail is kept, and the third ";" field
' of the last complete line becomes the weight. The two-argument start_com also starts a timer
' that resends the weight until a send succeeds. The data handler pushes to the display directly
' only when that timer exists. stop_com stops the timer and closes the port.
Imports System.IO.Ports
Imports System.Timers

Public Class MelreliaADC180

    'eventos
    Public Event peso_ok()

    Private WithEvents scale As SerialPort
    Private contador As Integer = 0
    ''' <summary>
    ''' A line is read on every third DataReceived event only; on the other events the incoming data
    ''' is only collected into recebido.
    ''' </summary>
    Private num_leituras As Integer = 3
    Private WithEvents ttsend As Timers.Timer

    Private pesoToSend As String = "0.000"
    Private lastSend As String = "0.000"
    Private recebido As String = ""

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Without a timer, weights are stored in peso_serial but never sent to the display by this
    ''' class. If opening fails, a message box is shown and the port stays closed.
    ''' </summary>
    Public Sub start_com(ByVal port As Integer)
        scale = New SerialPort()
        With scale
            .PortName = "COM" & port
            .BaudRate = 115200
        End With
        Try
            scale.Open()
        Catch ex As Exception
            MsgBox("ERROR CONECTION SCALE PORT")
        End Try
    End Sub

    Public Sub start_com(ByVal port As Integer, ByVal tsend As Integer)
        scale = New SerialPort()
        With scale
            .PortName = "COM" & port
            .BaudRate = 115200
        End With
        Try
            scale.Open()

            ttsend = New Timers.Timer
            ttsend.Interval = tsend
            ttsend.Start()

        Catch ex As Exception
            MsgBox("ERROR CONECTION SCALE PORT")
        End Try
    End Sub

    Public Sub stop_com()
        If Not ttsend Is Nothing Then
            ttsend.Stop()
            ttsend.Dispose()
        End If
        Try
            scale.Close()
        Catch ex As Exception
            'nao processar
        End Try
    End Sub


    Private Sub scale_DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs) Handles scale.DataReceived
        Try
            recebido &= scale.ReadExisting()
        Catch ex As Exception
            'nao processar
        End Try
        contador += 1
        If contador >= num_leituras Then
            contador = 0
            Try
                ' Example: a buffer of "a;b;1.250\nX;Y;1." keeps "X;Y;1." for the next event and
                ' sets peso_serial to "1.250 kg". With fewer than two lines, linhas.Length - 2 is
                ' -1, so indexing throws and the catch drops the update.
                Dim linhas() As String = recebido.Split(New String() {scale.NewLine}, StringSplitOptions.None)
                recebido = linhas(linhas.Length - 1)
                Dim peso_string() As String = (linhas(linhas.Length - 2).Split(";"))
                peso_serial = peso_string(2) & " kg"
                pesoToSend = peso_string(2).ToString()
                If Not ttsend Is Nothing Then
                    ' Sends only when the weight changed. lastSend is updated only after a
                    ' successful print, so a failed send is retried by the timer.
                    If lastSend <> pesoToSend Then
                        Try
                            display_serialport.print_peso(pesoToSend)
                            lastSend = pesoToSend
                        Catch ex As Exception
                            'nao processar erro
                        End Try
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ttsend_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) Handles ttsend.Elapsed
        'estamos no timer
        If lastSend <> pesoToSend Then
            Try
                display_serialport.print_peso(pesoToSend)
                lastSend = pesoToSend
            Catch ex As Exception
                'nao processar erro
            End Try
        End If
    End Sub


End Class
