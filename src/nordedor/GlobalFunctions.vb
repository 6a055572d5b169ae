' Sends text questions over UDP to a listener on the local machine and waits for the matching
' answer. It also decrypts a license id file, writes optional debug logs and converts strings to
' numbers for script callers. Send_Message shares two module-level hashtables with whatever code
' sets ListenerStarted and fills waitingAnswer_answers. Each answer code is registered in
' waitingAnswer_codes, the answers table is polled for that code, and both entries are then
' removed. GetLicenseInfo calls IniEnc before DecryptData because the TripleDES key and IV only
' exist after IniEnc.
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.Net.Sockets
Imports System.IO.Ports
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Imports System.Text.Encoding
Imports System.Data.OleDb


<ComClass("85C0EA5B-F6B5-3570-A1C0-B4B62E261264")> _
Public Class GlobalFunctions
    Private TripleDes As New TripleDESCryptoServiceProvider
    'public method
    Public ListenerStarted As Boolean = False


    ''' <summary>
    ''' Returns "" when no answer code is given, "-2" when the same code is already pending, "-1" on
    ''' timeout or exception, and the received answer otherwise. With the default 120 cycles it can
    ''' wait about 6 s for the listener and then about 1.2 s for the answer.
    ''' </summary>
    Public Function Send_Message(ByVal msg As String, Optional ByVal answerCode As String = "", Optional ByVal waitCicles As Integer = 120) As String
        'waitCicles default set to 120

        Dim list As New ArrayList
        'variables number of cicles to timeout
        Dim limit As Integer
        'variable ip address
        Dim s_ip_address As String = ""
        Dim s_port_number As String = ""
        'variavel send data
        Dim cSend As System.Net.Sockets.UdpClient = New UdpClient
        s_ip_address = "127.0.0.1"
        s_port_number = "6666"
        If Not ListenerStarted Then
            Dim i As Integer = 0
            printDebug(answerCode, "Waiting Listener Cycle: " & i)
            ' Waits up to waitCicles × 50 ms for the listener. The message is still sent if the
            ' listener never starts.
            While Not ListenerStarted And i < waitCicles
                pause(50)
                i = i + 1
            End While
        End If

        limit = waitCicles
        ' The port string converts implicitly to the integer 6666.
        Dim iep As IPEndPoint = New IPEndPoint(IPAddress.Parse(s_ip_address), s_port_number)
        Dim returnstring As String = "-1"
        Try

            Dim data As Byte()

            ' adctype 0 sends UTF-16 bytes; any other value uses the system's default ANSI code
            ' page.
            If adctype = 0 Then
                data = Encoding.Unicode.GetBytes(msg)
            Else
                data = Encoding.Default.GetBytes(msg)
            End If

            printDebug(answerCode, "Sending Question: " & msg & " - answercode: " & answerCode)
            cSend.Send(data, data.Length, iep)

            'variable send data end

            If answerCode.Trim = "" Then
                Return ""
            End If

            ' Rejecting a code that is already pending keeps two callers from reading and removing
            ' the same answer slot.
            If Not waitingAnswer_codes.Contains(answerCode) Then
                SyncLock waitingAnswer_codes
                    printDebug(answerCode, "Adding AnswerCode: " & answerCode)
                    waitingAnswer_codes.Add(answerCode, "")
                End SyncLock
            Else
                printDebug(answerCode, "There is another equal question already waiting: Can not Add AnswerCode: " & answerCode)
                returnstring = "-2"
                printDebug(answerCode, "Returning Answer: " & returnstring)
                Return returnstring
            End If

            Dim i As Integer = 0


            ' Polls roughly every 10 ms until the answer appears or limit cycles pass.
            While waitingAnswer_answers.Contains(answerCode) = False And i < limit
                pause(10)
                i += 1
            End While
            printDebug(answerCode, "Total Answers: " & waitingAnswer_answers.Count.ToString)

            If waitingAnswer_answers.Count > 0 Then
                If waitingAnswer_answers.Contains(answerCode) Then
                    returnstring = waitingAnswer_answers(answerCode)
                    printDebug(answerCode, "Removing Answer after received: " & returnstring)

                    SyncLock waitingAnswer_answers
                        While waitingAnswer_answers.Contains(answerCode)
                            waitingAnswer_answers.Remove(answerCode)
                        End While

                    End SyncLock
                End If
            End If

            printDebug(answerCode, "Removing AnswerCodes after received: " & answerCode)
            SyncLock waitingAnswer_codes
                While waitingAnswer_codes.Contains(answerCode)
                    waitingAnswer_codes.Remove(answerCode)
                End While
            End SyncLock
            printDebug(answerCode, "Returning Answer: " & returnstring)
            Return returnstring
        Catch ex As Exception
            printDebug(answerCode, "Error exception unprocessed error returning Answer: -1: " & ex.Message)
            Return "-1"
        End Try
    End Function

    'Method to Pause the PC, not program
    Public Sub pause(ByVal intMs As Integer)
        Try

            ' Waits in 10 ms sleeps, measured against TickCount. The 1000-iteration cap ends the
            ' wait after about 10 s, even when intMs is larger.
            Dim tick As Integer = My.Computer.Clock.TickCount
            Dim time_elapsed As Integer = My.Computer.Clock.TickCount - tick
            Dim str As String = ""
            Dim i As Integer = 0
            'i must be default bigger than 0 or it will fail
            'i variable just secures that code does not stay stck in
            'parent infinite loop forever preventing other stuff to execute
            While time_elapsed < intMs And i < 1000
                System.Threading.Thread.Sleep(10)
                time_elapsed = My.Computer.Clock.TickCount - tick
                str = str & "."
                i += 1
            End While
            If i >= 1000 Then
                MsgBox("Exiting: too much cicles while waiting for anwsers")
            End If
        Catch ex As Exception
            MsgBox("Error while waiting for anwsers")
        End Try

    End Sub


    Public Function isNumber(ByVal str As String) As Boolean

        Try
            ' Accepts signs, commas and digits in any order, then an optional fraction: "1,234.5"
            ' and "-+1" both match. An empty string also matches and returns True.
            Dim sPattern As String = "^([-+,0-9])*([,.][0-9]*)?$"
            Dim r = New System.Text.RegularExpressions.Regex(sPattern)

            Return r.IsMatch(str)
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function GetLicenseInfo() As String
        Dim actualDecodedVal As String = ""
        Dim filePath As String
        ' Returns "" when the id file does not exist. Only the first line of the file is
        ' decrypted.
        filePath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ProgramFiles) & "\Melrelia\MelreliaDisplay\ipesadisplay.id"
        If (System.IO.File.Exists(filePath) = True) Then
            Dim encryptedVal As String
            Dim id_file As New StreamReader(filePath)
            encryptedVal = id_file.ReadLine()
            id_file.Close()
            id_file.Dispose()
            'You have to call this function, first      
            IniEnc(enc_key)
            actualDecodedVal = DecryptData(encryptedVal)
            ' Returns the second ";"-separated field of the decrypted text. Text with no ";" makes
            ' vals(1) throw.
            Dim vals() As String = actualDecodedVal.Split(";")
            actualDecodedVal = vals(1)
        End If

        Return actualDecodedVal
    End Function

    Public Function DecryptData(ByVal encryptedtext As String) As String
        'decodifica texto
        'converte para format array do crypto
        Dim encryptedtextbytes As Byte() = System.Convert.FromBase64String(encryptedtext)
        Dim ms As MemoryStream = New MemoryStream()
        ' Decrypting into a MemoryStream through a write-mode CryptoStream yields the whole
        ' plaintext at once, which is then read as UTF-16.
        Dim decstream As CryptoStream = New CryptoStream(ms, TripleDes.CreateDecryptor(), CryptoStreamMode.Write)
        decstream.Write(encryptedtextbytes, 0, encryptedtextbytes.Length)
        ' FlushFinalBlock processes the last block and strips its padding; without it the final
        ' block's bytes would be missing.
        decstream.FlushFinalBlock()
        Return Unicode.GetString(ms.ToArray())

    End Function

    'START crypto class
    Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        ' SHA-1 yields 20 bytes. ReDim Preserve cuts the hash to length or pads it with zero
        ' bytes, so a 24-byte key gets 20 hash bytes plus 4 zeros.
        Dim sha1 As New SHA1CryptoServiceProvider
        ' Hash the key 
        Dim keyBytes() As Byte = Unicode.GetBytes(key)
        Dim hash() As Byte = sha1.ComputeHash(keyBytes)
        ' Truncate or pad the hash 
        ReDim Preserve hash(length - 1)
        Return hash
    End Function

    Public Sub IniEnc(ByVal key As String)
        ' KeySize and BlockSize are in bits, hence \ 8. The IV is hashed from a fixed input, so it
        ' is the same for every key.
        TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
    End Sub


    'debug function
    Public Sub printDebug(ByVal filenumber As String, ByVal msg As String)
        ' Appends only when the log file already exists, so logging for a code is switched on by
        ' creating C:\debug\debug_<code>.txt. Each line is prefixed with TickCount, and any IO
        ' error is ignored.
        Try
            Dim filename As String = ""
            filename = "C:\debug\debug_" & filenumber & ".txt"
            If (System.IO.File.Exists(filename) = True) Then

                Dim htmlContent As New IO.StreamWriter(filename, True)
                htmlContent.WriteLine(My.Computer.Clock.TickCount.ToString & ":" & msg)
                htmlContent.Flush()
                htmlContent.Close()
                htmlContent.Dispose()

            End If
        Catch ex As Exception
        End Try
    End Sub


    'Functions used to call DLL in VBS and other scripts
    Public Function toInteger(ByVal resultStr As String) As Integer

        ' -1 means non-numeric input, so callers cannot tell it apart from an actual input of
        ' "-1".
        Dim Returned As Integer = -1
        If IsNumeric(resultStr) Then
            Returned = System.Convert.ToInt32(resultStr)
        End If
        Return Returned
    End Function

    Public Function toDouble(ByVal resultStr As String) As Double
        ' Returns -1 for non-numeric input, the same sentinel toInteger uses.
        Dim Returned As Double = -1
        If IsNumeric(resultStr) Then
            Returned = System.Convert.ToDouble(resultStr)
        End If
        Return Returned
    End Function

End Class
