' Runs a background UDP listener on the loopback interface that turns incoming text datagrams of
' the form code;payload into events or stored answers, and also offers a helper that sends text to
' another local UDP port. The constructor starts a thread on Begin_Listen2, which loops on
' Receive, decodes each datagram, splits off the leading code and then either raises scale_zero or
' scale_weight_received or files the payload in GlobalVariables.waitingAnswer_answers.
' setGlobalFunc supplies the object whose ListenerStarted flag reports the loop's state. ThStop
' aborts the thread and closes the shared ListenUDP socket. Begin_Listen is a separate loop that
' answers query datagrams with fixed replies, remembering the last query kind in cont.
Option Strict Off
Option Explicit On

Imports System.Threading
Imports System.Net.Sockets
Imports System.Net
Imports System.Text

''' <summary>
''' ComClass exposes the public members and events to COM clients under the given class ID.
''' </summary>
<ComClass("CB3E04DD-A3F8-3CE2-980D-4EB07A49C964")> _
Public Class Melrelia_Listener
    ''' <summary>
    ''' Reply selector used only by Begin_Listen; it persists across datagrams, so a datagram that
    ''' matches no tag reuses the previous value.
    ''' </summary>
    Dim cont As Integer = 0
    Private ListenThread As Thread
    ''' <summary>
    ''' Shared between the listening thread, which binds and reads it, and ThStop, which closes it
    ''' from the caller's thread.
    ''' </summary>
    Private ListenUDP As UdpClient

    Private plu_nome As String = ""
    Private plu_pref As Double
    Private price As Double
    Private peso As Double
    Private gFunc As GlobalFunctions


    ''' <summary>
    ''' Both events are raised on the listening thread, not on the thread that created the object,
    ''' so handlers that touch UI must marshal back themselves.
    ''' </summary>
    Public Event scale_zero()
    Public Event scale_weight_received(ByVal resp As String)


    Public Sub setGlobalFunc(ByRef GlobalFunc As GlobalFunctions)
        Me.gFunc = GlobalFunc
    End Sub

    Public ReadOnly Property get_plu_nome() As String
        Get
            get_plu_nome = Me.plu_nome
        End Get
    End Property

    Public ReadOnly Property get_plu_pref() As Double
        Get
            get_plu_pref = Me.plu_pref
        End Get
    End Property

    Public ReadOnly Property get_price() As Double
        Get
            get_price = Me.price
        End Get
    End Property

    Public ReadOnly Property get_peso() As Double
        Get
            get_peso = Me.peso
        End Get
    End Property


    ''' <summary>
    ''' Matches on port number alone, as strings, against every active UDP listener on the machine;
    ''' Host is not consulted, so a listener on any local address counts as open.
    ''' </summary>
    Private Function IsPortOpen(ByVal Host As String, ByVal PortNumber As String) As Boolean
        Dim ipGlobalProp As System.Net.NetworkInformation.IPGlobalProperties = System.Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties
        Dim ipUDPLstener() As System.Net.IPEndPoint = ipGlobalProp.GetActiveUdpListeners
        For Each item As System.Net.IPEndPoint In ipUDPLstener
            myPrintDebug("Searching:" & PortNumber & " on UDPListeners:" & item.Port.ToString)
            If item.Port.ToString = PortNumber Then
                Return True
            End If
        Next
        Return False
    End Function


    ''' <summary>
    ''' Appends a tick-count-stamped line only when the debug file already exists, so logging is
    ''' switched on by creating that file; any I/O error is swallowed.
    ''' </summary>
    Private Sub myPrintDebug(ByVal msg As String)
        Try
            If System.IO.File.Exists("C:\debug\debugListener.txt") Then
                Dim objStreamWriter As System.IO.StreamWriter = New System.IO.StreamWriter("C:\debug\debugListener.txt", True)
                objStreamWriter.WriteLine(My.Computer.Clock.TickCount.ToString & ":" & msg)
                objStreamWriter.Flush()
                objStreamWriter.Close()
                objStreamWriter.Dispose()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Setup failures (parse, bind) and the abort raised by ThStop reach the outer handler, while
    ''' per-datagram failures are caught inside the loop so listening continues.
    ''' </summary>
    Private Sub Begin_Listen2()

        Try

            Dim host As String = "127.0.0.1"
            Dim port As String = "7777"
            ' Exits before binding when port 7777 is already taken, leaving ListenerStarted unset,
            ' so only one listener per machine runs even though the socket below allows address
            ' reuse.
            If IsPortOpen(host, port) Then
                MsgBox("There is already an listener on port 7777")
                Exit Sub
            End If


            Dim endpoint As New IPEndPoint(IPAddress.Parse(host), port)
            ListenUDP = New UdpClient()
            ListenUDP.ExclusiveAddressUse = False
            ' ReuseAddress must be set before Bind to take effect on the socket.
            ListenUDP.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
            ListenUDP.Client.Bind(endpoint)

            Dim receiveBytes As [Byte]()
            Dim returnData As String = ""
            While True
                Try
                    ' Set on every pass; until setGlobalFunc has been called gFunc is Nothing, so
                    ' each pass fails here, is logged by the inner handler and retried without
                    ' receiving.
                    gFunc.ListenerStarted = True
                    returnData = ""
                    ' Receive blocks and overwrites endpoint with the sender's address; the socket
                    ' stays bound, so the reuse is harmless.
                    receiveBytes = ListenUDP.Receive(endpoint)

                    ' adctype 0 means the sender used UTF-16 (Encoding.Unicode, as StrWrite does);
                    ' any other value means UTF-8.
                    If GlobalVariables.adctype = 0 Then
                        returnData = Encoding.Unicode.GetString(receiveBytes)
                    Else
                        returnData = Encoding.UTF8.GetString(receiveBytes)
                    End If
                    myPrintDebug("Listener Receiving Data:" & returnData)
                    Dim rcv_cmd As String = ""
                    Dim resp As String = ""
                    Dim cmd_arr() As String = returnData.Split(";")

                    If cmd_arr.Length > 0 Then
                        rcv_cmd = cmd_arr(0)
                        ' For "11;2.500" rcv_cmd is "11" and resp is "2.500". With no semicolon,
                        ' Split returns the whole text, the Substring start is past the end and
                        ' throws, and the inner handler logs it.
                        resp = returnData.Substring(rcv_cmd.Length + 1)

                        If IsNumeric(rcv_cmd) Then
                            Select Case CInt(rcv_cmd)
                                Case 6
                                    RaiseEvent scale_zero()
                                Case 11
                                    'WEIGHT
                                    RaiseEvent scale_weight_received(resp)
                                Case Else
                                    If GlobalVariables.waitingAnswer_codes.Count > 0 Then
                                        ' Only codes some caller has registered as awaited are
                                        ' stored; others are silently dropped.
                                        If GlobalVariables.waitingAnswer_codes.Contains(rcv_cmd) Then
                                            ' The answers collection is read by other threads, so
                                            ' additions are serialized on it; an exception from
                                            ' Add is caught and logged like any other.
                                            SyncLock GlobalVariables.waitingAnswer_answers ' SyncLock reserves the object for our exclusive access
                                                GlobalVariables.waitingAnswer_answers.Add(rcv_cmd, resp)
                                            End SyncLock
                                        End If
                                    End If

                            End Select
                        Else
                            myPrintDebug("Not numeric cod:" & rcv_cmd)
                        End If
                    End If
                Catch e As Exception
                    ' When ThStop aborts the thread, the abort is caught here, logged, then
                    ' re-raised by the runtime at the end of this handler, so it falls through to
                    ' the outer handler.
                    myPrintDebug("ERRO NO LISTENER - Resuming Error:" & e.ToString & " ReceivedData: " & returnData)

                End Try
            End While

        Catch ex As Exception
            ' Reached on setup failure or thread abort; clearing ListenerStarted lets gFunc's
            ' owner see that no listener is active.
            myPrintDebug("ERRO NO LISTENER - exiting : No more listening active: " & ex.ToString)
            If gFunc IsNot Nothing Then
                gFunc.ListenerStarted = False
            End If
        End Try

    End Sub

    Private Sub Begin_Listen()

        Dim port As Integer = 6666
        port = 4502
        port = 2009
        ' port holds 2009 by the time it is used below; the earlier assignments are overwritten.
        Dim serverhost As IPAddress = IPAddress.Parse(CStr(port))

        Dim endpoint As New IPEndPoint(IPAddress.Any, port)

        ' Binds port 2009 on all local addresses, unlike Begin_Listen2 which binds only the
        ' loopback address.
        ListenUDP = New UdpClient(port)
        Dim tosend As New UdpClient()

        Dim receiveBytes As [Byte]()
        Dim returnData As String = ""

        While True
            Try

                receiveBytes = ListenUDP.Receive(endpoint)
                returnData = Encoding.UTF8.GetString(receiveBytes)

                ' Characters 18 to 23 of the datagram carry the query tag. A datagram shorter than
                ' 24 characters makes Substring throw, and the outer handler shows it in a message
                ' box before listening resumes.
                If returnData.Substring(18, 6) = "Search" Then
                    cont = 0
                End If

                If returnData.Substring(18, 6) = "Get_Ve" Then
                    cont = 1
                End If
                If returnData.Substring(18, 6) = "Get_Pa" Then
                    cont = 2
                End If
                If returnData.Substring(18, 6) = "Get_IP" Then
                    cont = 3
                End If

                If returnData.Substring(18, 6) = "Get_Ne" Then
                    cont = 4
                End If

                If returnData.Substring(18, 6) = "Get_Ga" Then
                    cont = 5
                End If

                If returnData.Substring(18, 6) = "Get_MC" Then
                    cont = 6
                End If

                If returnData.Substring(18, 6) = "Get_Ua" Then
                    cont = 7
                End If

                If returnData.Substring(18, 6) = "Beep2 " Then
                    cont = 8
                End If

                ' cont 0 (a search, or the initial value) gets the discovery reply, sent back to
                ' the sender's address on the same port number.
                If cont = 0 Then
                    Try
                        tosend = New UdpClient()
                        tosend.Connect(endpoint.Address, port)
                    Catch ex As Exception
                        cont = 100
                        MsgBox("connect : " & ex.ToString)
                    End Try
                    tosend.Send(System.Text.Encoding.ASCII.GetBytes("012345678901234567MAC=00:00:00:11:11:11" & Chr(0) & "702" & Chr(0) & "02" & Chr(0) & "02" & Chr(0) & "SI" & Chr(0) & "SI" & Chr(0) & "02" & Chr(0) & "00:33"), System.Text.Encoding.ASCII.GetBytes("012345678901234567MAC=00:00:00:11:11:11" & Chr(0) & "702" & Chr(0) & "02" & Chr(0) & "02" & Chr(0) & "SI" & Chr(0) & "SI" & Chr(0) & "02" & Chr(0) & "00:33").Length)
                    Try
                        tosend.Close()
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                End If

                ' A datagram addressed to the fixed 17-character identifier used in the discovery
                ' reply gets the reply chosen by cont. For example, such a datagram with "Get_IP"
                ' at index 18 sets cont to 3 and is answered with the IP entry.
                If returnData.Substring(0, 17) = "00:00:00:11:11:11" Then
                    Try
                        tosend = New UdpClient()
                        tosend.Connect(endpoint.Address, port)
                    Catch ex As Exception
                        cont = 100
                        MsgBox("connect : " & ex.ToString)
                    End Try
                    ' cont 0 and cont 100 (a failed connect) match no case here, so nothing is
                    ' sent.
                    Select Case cont
                        Case 1
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "Version" & Chr(0) & " S06000119 130709 Dec 30 2009 17:00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "Version" & Chr(0) & " S06000119 130709 Dec 30 2009 17:00:33").Length)
                        Case 2
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "Password" & Chr(0) & "111111" & Chr(0) & "19 130709 Dec 30 2009 17:00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "Password" & Chr(0) & "111111" & Chr(0) & "19 130709 Dec 30 2009 17:00:33").Length)
                        Case 3
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "IP" & Chr(0) & "192.168.2.12" & Chr(0) & " 130709 Dec 30 2009 17:00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "IP" & Chr(0) & "192.168.2.12" & Chr(0) & " 130709 Dec 30 2009 17:00:33").Length)
                        Case 4
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "Netmask" & Chr(0) & "255.255.255.0" & Chr(0) & "709 Dec 30 2009 17:00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "Netmask" & Chr(0) & "255.255.255.0" & Chr(0) & "709 Dec 30 2009 17:00:33").Length)
                        Case 5
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "Gateway" & Chr(0) & "0.0.0.0" & Chr(0) & "255.0" _
                                                                            & "709 Dec 30 2009 17:00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "Gateway" & Chr(0) & "0.0.0.0" & Chr(0) & "255.0" _
                                                                            & "709 Dec 30 2009 17:00:33").Length)
                        Case 6
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "MC" & Chr(0) & "239.0.0.5" & Chr(0) & ".0255" _
                                                                            & ".0709 Dec 30 2009 17:00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "MC" & Chr(0) & "239.0.0.5" & Chr(0) & ".0255" _
                                                                            & ".0709 Dec 30 2009 17:00:33").Length)
                        Case 7
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "UartBaudRate" & Chr(0) & "19200" & Chr(0) _
                                                                             & ".0702" & Chr(0) & "02" & Chr(0) & "02" & Chr(0) & "SI" & Chr(0) & "SI" & Chr(0) & "02" & Chr(0) & "00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "UartBaudRate" & Chr(0) & "19200" & Chr(0) _
                                                                             & ".0702" & Chr(0) & "02" & Chr(0) & "02" & Chr(0) & "SI" & Chr(0) & "SI" & Chr(0) & "02" & Chr(0) & "00:33").Length)
                        Case 8
                            tosend.Send(System.Text.Encoding.ASCII.GetBytes("00:00:00:11:11:11" & Chr(0) & "Beep2" & "udRate" & Chr(0) & "19200" & Chr(0) _
                                                                             & ".0702" & Chr(0) & "02" & Chr(0) & "02" & Chr(0) & "SI" & Chr(0) & "SI" & Chr(0) & "02" & Chr(0) & "00:33"), System.Text.Encoding.ASCII.GetBytes("00:00:01:02:03:02" & Chr(0) & "Beep2" & "udRate" & Chr(0) & "19200" & Chr(0) _
                                                                             & ".0702" & Chr(0) & "02" & Chr(0) & "02" & Chr(0) & "SI" & Chr(0) & "SI" & Chr(0) & "02" & Chr(0) & "00:33").Length)
                    End Select

                    Try
                        tosend.Close()
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                End If

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End While
    End Sub

    ''' <summary>
    ''' Sends str as UTF-16 to port 4502 on the loopback address through a client created per call.
    ''' Finally closes it even though both branches leave with Exit Sub.
    ''' </summary>
    Public Sub StrWrite(ByVal str As String)
        Dim RPC_REMOTE As IPEndPoint
        Dim SendClient_RPC As UdpClient
        SendClient_RPC = New UdpClient()
        RPC_REMOTE = New IPEndPoint(IPAddress.Parse("127.0.0.1"), 4502)

        Try

            Dim send_buffer() As Byte = Encoding.Unicode.GetBytes(str)

            SendClient_RPC.Send(send_buffer, send_buffer.Length, RPC_REMOTE)

            Exit Sub

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            SendClient_RPC.Close()
        End Try
    End Sub

    Public Sub New()

        ' A new instance starts with ListenThread unset, so this branch only matters if the field
        ' were already populated.
        If (ListenThread IsNot Nothing) Then
            ListenThread.Abort()
            ListenThread = Nothing
            System.GC.Collect()
        End If
        myPrintDebug("------------------------------ Starting a Listener----------------------")
        ' Listening begins as soon as the object is constructed, before setGlobalFunc or any event
        ' handler is attached. Datagrams arriving in that window are not acted on: until gFunc is
        ' set each pass fails before receiving, and events raised before handlers attach have no
        ' listeners.
        ListenThread = New Thread(AddressOf Me.Begin_Listen2)
        ListenThread.Start()
    End Sub

    ''' <summary>
    ''' ListenThread must still be set; the abort comes first so the loop is ending, then the socket
    ''' is released. If Begin_Listen2 exited early, ListenUDP is Nothing and the outer Try absorbs
    ''' the resulting exceptions.
    ''' </summary>
    Public Sub ThStop()

        ListenThread.Abort()
        ListenThread = Nothing
        myPrintDebug("------------------------------ Stoping a Listener----------------------")
        Try
            Try
                ' A UDP socket is not connected, so the shutdown may throw; the socket is closed
                ' all the same.
                ListenUDP.Client.Shutdown(SocketShutdown.Both)
            Catch ex As Exception
            End Try
            ListenUDP.Client.Close()
            ListenUDP.Close()
            ListenUDP = Nothing
        Catch ex As Exception

        End Try

        ' Forces a collection after the thread and socket references are dropped.
        System.GC.Collect()
    End Sub

End Class
