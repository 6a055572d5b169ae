' Runs external programs named in a comma-separated command string, where each command is a
' bracketed path such as "[tools\x.exe]". EjecutarComandos splits and checks the entries and
' passes the text inside the brackets to EjecutarUnComando, which starts the file only if it
' exists.
Imports Traducs.Traducs

Public Class HAL_ComandosExternos

    Public Shared Sub EjecutarComandos(sComandos As String)
        If sComandos Is Nothing OrElse sComandos = "" Then Exit Sub

        Dim ArrComandos As String() = sComandos.Split(","c) 'Admite uno o varios comandos separados por comas
        Dim sComando As String
        For Each sComando1 In ArrComandos
            sComando = sComando1
            If sComando = "" Then Continue For
            Try
                Dim sComandoTrim As String = sComando.Trim
                ' A trimmed entry of two characters or fewer, such as "[]", has nothing between
                ' the brackets and is skipped.
                If sComandoTrim Is Nothing OrElse sComandoTrim = "" OrElse sComandoTrim.Length <= 2 Then
                    Continue For
                ElseIf Not sComandoTrim.StartsWith("[") OrElse Not sComandoTrim.EndsWith("]") Then
                    Continue For
                End If

                EjecutarUnComando(sComandoTrim.Substring(1, sComandoTrim.Length - 2))
            Catch ex As Exception
                ' A failing command shows its own error box, and the loop then goes on to the
                ' remaining commands.
                MessageBox.Show(Traduc(4259) & " " & sComando & vbCrLf & Traduc(4260) & ex.Message, "!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Next
    End Sub

    Private Shared Sub EjecutarUnComando(sComandoInterno As String)
        ' The inner text is taken from the root of the current drive, so "[tools\x.exe]" becomes
        ' "\tools\x.exe". A file that doesn't exist is ignored without any message.
        Dim sRuta As String = "\" & sComandoInterno
        If My.Computer.FileSystem.FileExists(sRuta) Then
            System.Diagnostics.Process.Start(sRuta)
        End If
    End Sub



End Class
