' Handles commands that SocketServer reports as completed, dispatching on the command id. For the
' check-in command, the response is cast to BdpSocketServerResponse and its data read back as the
' check-in output type.
Imports CapaUtil

Partial Public Class WinHandyServer

#Region " Eventos Socket "

    ''' <summary>
    ''' Evento que ocurre cuando llega un comando terminado
    ''' </summary>
    ''' <param name="tmpCommand"></param>
    ''' <remarks></remarks>
    Private Sub TPVSocket_CommandcompleteEvent(ByVal tmpCommand As BdpSocketServerCommand) Handles SocketServer.CommandCompleteEvent
        ' The id matches when it equals the command class's GetCommandID. Commands with any other
        ' id pass through with no action.
        Select Case tmpCommand.sID
            Case ClsMensajeria_WinHandy.wsCheckInWinHandy.GetCommandID()
                ' DirectCast throws InvalidCastException if the response is not a
                ' BdpSocketServerResponse.
                Dim tmpEnt As ClsMensajeria_WinHandy.wsOutputCheckInWinHandy = DirectCast(tmpCommand.Response, CapaUtil.BdpSocketServerResponse).GetDataAs(GetType(ClsMensajeria_WinHandy.wsOutputCheckInWinHandy))
        End Select

    End Sub

#End Region

End Class
