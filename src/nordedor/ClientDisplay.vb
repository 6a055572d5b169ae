Imports System.IO.Ports

''' <summary>
''' Visor de cliente ligado a uma porta série: cada campo é enviado como uma linha de texto.
''' </summary>
Public Class ClientDisplay
    Private porta As SerialPort
    ''' <summary>
    ''' Display limpa-a enquanto o temporizador de bloqueio corre, e volta a pô-la a True.
    ''' </summary>
    Public writeenabled As Boolean = True

    Public Sub New(ByVal port As Integer, ByVal baudrate As Integer, ByVal databits As Integer)
        porta = New SerialPort("COM" & port, baudrate, Parity.None, databits, StopBits.One)
        porta.Open()
    End Sub

    Public Sub print_provedor(ByVal provedor As String)
        porta.WriteLine(provedor)
    End Sub

    Public Sub print_especie(ByVal especie As String)
        porta.WriteLine(especie)
    End Sub

    Public Sub print_texto_livre(ByVal texto As String)
        porta.WriteLine(texto)
    End Sub

    Public Sub print_peso(ByVal peso As String)
        porta.WriteLine(peso)
    End Sub
End Class
