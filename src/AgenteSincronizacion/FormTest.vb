''' <summary>
''' Test form whose buttons each run one operation against a synchronization agent: a string echo,
''' file upload, file download, a full sync and an access check, plus a local date-to-bytes round
''' trip. Each handler gets its own ICommandCaller from MiAplicacion.Instancia, either local (".")
''' or remote by address and port. It opens a session through GetInvoker inside a Using block, so
''' the session is disposed on every exit path, including an early Return. Work runs only when the
''' session exists and reports IsConnected. Operations return an error string where empty means
''' success, and zMsgBoxAS shows it. Handlers share no state.
''' </summary>
Public Class FormTest
    Inherits FormBaseVisualAS

    Private Sub cmdTestECHO_Click(sender As Object, e As EventArgs) Handles cmdTestECHO.Click
        Dim cmdCaller As ICommandCaller
        cmdCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentral(".")

        Dim cmdEchoDTO As New CmdDTO100_Echo

        Dim cmdEchoDTO2 As New CmdDTO100_Echo


        Dim s As String
        Dim s2 As String

        Using cmdSession As ICommandCallSession = cmdCaller.GetInvoker()
            ' If GetInvoker returns Nothing or the session is not connected, the handler ends
            ' silently with no message. A Nothing resource in a VB Using block is allowed and
            ' simply skips Dispose.
            If Not cmdSession Is Nothing AndAlso cmdSession.IsConnected Then

                '2. si conecta, lanzamos el comando
                cmdEchoDTO.CadenasEntrada.Add("Hola que ase")
                ' Entries are sent in the order added, and the empty string counts as an element
                ' like any other.
                cmdEchoDTO.CadenasEntrada.Add("")
                cmdEchoDTO.CadenasEntrada.Add("por akí, vamos")
                ' The reply is read from CadenasSalida on the same object after Invoke, so results
                ' come back through the DTO passed in rather than through a return value.
                cmdSession.Invoke(cmdEchoDTO)

                s = ""
                For Each cadena In cmdEchoDTO.CadenasSalida
                    ' Each output string gets its own CRLF. For example, outputs "a", "" and "b"
                    ' build "a" CRLF CRLF "b" CRLF, so an empty entry shows up as a blank line.
                    ' The text is only kept in a local and is not displayed.
                    s &= cadena & vbCrLf
                Next

                ' A second DTO reuses the same open session for another Invoke and carries
                ' accented capitals and lowercase letters and currency symbols.
                cmdEchoDTO2.CadenasEntrada.Add("ÁÉÍÓÚ ÀÈÌÒÙ ÑÇ")
                cmdEchoDTO2.CadenasEntrada.Add("áéíóú àèìòù ñç")
                cmdEchoDTO2.CadenasEntrada.Add("€$")
                cmdSession.Invoke(cmdEchoDTO2)

                s2 = ""
                For Each cadena In cmdEchoDTO2.CadenasSalida
                    s2 &= cadena & vbCrLf
                Next


            End If
        End Using

    End Sub



    Private Sub cmdTestECHO_Tcp_Click(sender As Object, e As EventArgs) Handles cmdTestECHO_Tcp.Click
        Dim cmdCaller As ICommandCaller
        ' Same sequence as the local echo handler, but the caller targets the loopback address on
        ' port 9022 instead of ".".
        cmdCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentralRemoto("127.0.0.1", 9022)

        Dim cmdEchoDTO As New CmdDTO100_Echo
        Dim cmdEchoDTO2 As New CmdDTO100_Echo

        Dim s As String
        Dim s2 As String

        Using cmdSession As ICommandCallSession = cmdCaller.GetInvoker()
            If Not cmdSession Is Nothing AndAlso cmdSession.IsConnected Then

                '2. si conecta, lanzamos el comando
                cmdEchoDTO.CadenasEntrada.Add("Hola que ase")
                cmdEchoDTO.CadenasEntrada.Add("")
                cmdEchoDTO.CadenasEntrada.Add("por akí, vamos")
                cmdSession.Invoke(cmdEchoDTO)

                s = ""
                For Each cadena In cmdEchoDTO.CadenasSalida
                    s &= cadena & vbCrLf
                Next

                cmdEchoDTO2.CadenasEntrada.Add("ÁÉÍÓÚ ÀÈÌÒÙ ÑÇ")
                cmdEchoDTO2.CadenasEntrada.Add("áéíóú àèìòù ñç")
                cmdEchoDTO2.CadenasEntrada.Add("€$")
                cmdSession.Invoke(cmdEchoDTO2)

                s2 = ""
                For Each cadena In cmdEchoDTO2.CadenasSalida
                    s2 &= cadena & vbCrLf
                Next


            End If
        End Using
    End Sub

    Private Sub cmdTestUpload_Click(sender As Object, e As EventArgs) Handles cmdTestUpload.Click
        Dim cmdCaller As ICommandCaller
        cmdCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentral(".")

        Using cmdSession As ICommandCallSession = cmdCaller.GetInvoker()
            If Not cmdSession Is Nothing AndAlso cmdSession.IsConnected Then

                Dim strError As String


                ' UploadFile takes the open session, a local source path and a destination path,
                ' and returns an error string.
                strError = CmdFileCaller.UploadFile(cmdSession, "C:\TempSync\download\bdpnet2610.rar",
                            "\tempsync\upload\bdpnet2610_upload.rar")

                ' The Return leaves the Using block, so the session is still disposed before the
                ' handler exits.
                If strError <> "" Then
                    zMsgBoxAS.MostrarMensaje(strError, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                zMsgBoxAS.MostrarMensaje("PROCESO FINALIZADO CORRECTAMENTE", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Using
    End Sub

    Private Sub cmdTestUploadTcp_Click(sender As Object, e As EventArgs) Handles cmdTestUploadTcp.Click
        Dim cmdCaller As ICommandCaller
        cmdCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentralRemoto("127.0.0.1", 9022)

        Using cmdSession As ICommandCallSession = cmdCaller.GetInvoker()
            If Not cmdSession Is Nothing AndAlso cmdSession.IsConnected Then

                Dim strError As String

                strError = CmdFileCaller.UploadFile(cmdSession, "C:\TempSync\download\ETACSYNC-Ventas-132883612008954485_1_0.bdp",
                            "\tempsync\upload\ETACSYNC-Ventas-132883612008954485_1_0.bdp")

                ' The log upload runs only when the first upload failed. Its own result is
                ' discarded, so the message below always reports the first upload's error.
                If strError.Length > 0 Then
                    CmdFileCaller.UploadFile(cmdSession, "C:\TempSync\download\SincCentral.log",
                            "\tempsync\upload\SincCentral.log")
                End If

                If strError <> "" Then
                    zMsgBoxAS.MostrarMensaje(strError, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                zMsgBoxAS.MostrarMensaje("PROCESO FINALIZADO CORRECTAMENTE", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Using
    End Sub

    Private Sub cmdTestDownload_Click(sender As Object, e As EventArgs) Handles cmdTestDownload.Click
        Dim cmdCaller As ICommandCaller
        cmdCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentral(".")

        Using cmdSession As ICommandCallSession = cmdCaller.GetInvoker()
            If Not cmdSession Is Nothing AndAlso cmdSession.IsConnected Then

                Dim strError As String


                ' DownloadFile takes the session, the source path, the local destination path and
                ' a numeric argument, and returns an error string like UploadFile.
                strError = CmdFileCaller.DownloadFile(cmdSession, "C:\TempSync\download\bdpnet2610.rar",
                            "C:\TempSync\download\bdpnet2610_downloaded.rar", 65535)

                ' The second download runs only if the first succeeded. strError therefore ends up
                ' holding either the first failure or the result of the second transfer.
                If strError = "" Then

                    strError = CmdFileCaller.DownloadFile(cmdSession, "\tempsync\download\LEEME.txt",
                            "C:\TempSync\download\LEEME_Downloaded.txt", 65535)

                End If

                If strError <> "" Then
                    zMsgBoxAS.MostrarMensaje(strError, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                zMsgBoxAS.MostrarMensaje("PROCESO FINALIZADO CORRECTAMENTE", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Using
    End Sub

    Private Sub cmdTestDownloadTcp_Click(sender As Object, e As EventArgs) Handles cmdTestDownloadTcp.Click
        Dim cmdCaller As ICommandCaller
        cmdCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentralRemoto("127.0.0.1", 9022)

        Using cmdSession As ICommandCallSession = cmdCaller.GetInvoker()
            If Not cmdSession Is Nothing AndAlso cmdSession.IsConnected Then

                Dim strError As String


                ' The downloaded file is saved locally under a different name from the source
                ' file.
                strError = CmdFileCaller.DownloadFile(cmdSession, "C:\tempsync\download\BRIVIREX321-Ventas-132883612008954485_1_0.bdp",
                            "C:\TempSync\download\ETACSYNC-Ventas-132883612008954485_1_0.bdp", 65535)

                If strError = "" Then

                    strError = CmdFileCaller.DownloadFile(cmdSession, "\tempsync\download\SincCentral.log",
                            "C:\TempSync\download\SincCentral_Downloaded.log", 65535)

                End If

                If strError <> "" Then
                    zMsgBoxAS.MostrarMensaje(strError, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                zMsgBoxAS.MostrarMensaje("PROCESO FINALIZADO CORRECTAMENTE", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Using
    End Sub

    Private Sub cmdTestFechas_Click(sender As Object, e As EventArgs) Handles cmdTestFechas.Click
        Dim fechaOriginal As Date = Date.Now
        Dim bytes() As Byte

        Dim fechaDestino As Date

        ' The Date is converted to bytes and read back from offset 0 with the same helper. Neither
        ' value is displayed or compared afterwards.
        bytes = BitConverterLittleEndianSafe.GetBytes(fechaOriginal)

        fechaDestino = BitConverterLittleEndianSafe.ToDatetime(bytes, 0)


    End Sub

    Private Sub btnSincronizarConCentral_Click(sender As Object, e As EventArgs) Handles btnSincronizarConCentral.Click
        Dim strError As String

        ' No caller or session is opened here. The target is passed as a single "host:port"
        ' string, unlike the other remote handlers, which pass the address and port separately.
        strError = AgenteClienteManager.SincronizaConAgenteCentral("127.0.0.1:9022", "")

        If strError <> "" Then
            zMsgBoxAS.MostrarMensaje(strError, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            zMsgBoxAS.MostrarMensaje("PROCESO FINALIZADO CORRECTAMENTE", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub cmdTestCRYPTO_Click(sender As Object, e As EventArgs) Handles cmdTestCRYPTO.Click
        Dim cmdCaller As ICommandCaller
        cmdCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentralRemoto("127.0.0.1", 9022)


        Using cmdSession As ICommandCallSession = cmdCaller.GetInvoker()
            If Not cmdSession Is Nothing AndAlso cmdSession.IsConnected Then

                Dim strError As String

                ' CheckAccess runs over the open session and returns an error string, empty on
                ' success. Because nothing follows the message, both branches need no Return.
                strError = CmdAccessControl.CheckAccess(cmdSession, "<CLAVE_ACCESO>")

                If strError <> "" Then
                    zMsgBoxAS.MostrarMensaje(strError, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    zMsgBoxAS.MostrarMensaje("PROCESO FINALIZADO CORRECTAMENTE", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        End Using
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        ' Cerrar el formulario
        Me.Close()
    End Sub


End Class
