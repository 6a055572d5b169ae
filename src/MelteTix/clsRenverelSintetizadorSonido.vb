Imports System.Speech.Synthesis

' The turn display's speech (not among the files), from its callers: Voz names the installed
' voice (Voces.Nombre) and Sintetiza speaks the text with it, the default voice when empty.
Public Class clsRenverelSintetizadorSonido

    Public Property Voz As String = ""

    Public Sub Sintetiza(texto As String)
        Using ss As New SpeechSynthesizer()
            If Voz <> "" Then ss.SelectVoice(Voz)
            ss.Speak(texto)
        End Using
    End Sub

End Class
