''' <summary>
''' Dispatches a received command to the registered ICommandDTO whose Index matches. Process reads
''' the command number from the first byte array as a little-endian Int32 and passes the remaining
''' arrays to DeserializeRequest. It then runs Execute with the whole dictionary, so a command can
''' reach the session's other commands, and returns SerializeResult. Each stage is wrapped
''' separately: on failure it calls onException, logs the exception and returns Nothing, and the
''' deserialize and serialize stages also log every raw input array in Base64. Registered instances
''' persist across calls, so each request overwrites the fields of the same object.
''' </summary>
Public Class CommandDTO_Group

    Protected DiccionarioComandos As New Dictionary(Of Integer, ICommandDTO)

    ''' <summary>
    ''' A command whose index is already registered is ignored, so the first registration wins.
    ''' </summary>
    Public Sub AddCommand(cmd As ICommandDTO)
        If DiccionarioComandos.ContainsKey(cmd.Index()) = False Then
            DiccionarioComandos.Add(cmd.Index(), cmd)
        End If
    End Sub

    '''<summary>
    ''' Será invocado si se quiere invalidar la sesión desde el cliente ("logout")
    '''</summary>
    Public Sub onSessionClosed()
        For Each cmd As ICommandDTO In DiccionarioComandos.Values
            cmd.onSessionClosed()
        Next
    End Sub

    Public Function Process(Comando As List(Of Byte()), ByRef ForzarCierreConexion As Boolean, pLog As ILog) As List(Of Byte())
        ' Nothing means no reply; the same happens for an unknown command number just below.
        If Comando Is Nothing OrElse Comando.Count = 0 Then Return Nothing
        Dim idx As Integer = BitConverterLittleEndianSafe.ToInt32(Comando(0))
        If Me.DiccionarioComandos.ContainsKey(idx) = False Then Return Nothing
        Dim cmd As ICommandDTO = Me.DiccionarioComandos(idx)

        'EXECUTE
        Try
            ' Comando(0) holds the command number, so the payload starts at index 1. For example,
            ' [64 00 00 00, path] reaches command 100 as [path] alone.
            cmd.DeserializeRequest(Comando.Skip(1).ToList)
        Catch ex As Exception
            cmd.onException("ERROR DESERIALIZANDO PETICIÓN DEL COMANDO: " & cmd.Index())
            pLog.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR DESERIALIZANDO PETICIÓN DEL COMANDO: {0}", cmd.Index), ex))
            For Each bin As Byte() In Comando.ToArray
                pLog.AnyadirMensaje(Convert.ToBase64String(bin) & vbCrLf)
            Next
            Return Nothing
        End Try
        pLog.AnyadirMensaje("procesando -> {0}", cmd)

        'RUN
        Try
            ' ForzarCierreConexion is passed ByRef so the command can ask the caller to drop the
            ' connection.
            cmd.Execute(Me.DiccionarioComandos, ForzarCierreConexion)
        Catch ex As Exception
            cmd.onException("ERROR EJECUTANDO EL COMANDO: " & cmd.Index())
            pLog.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR EJECUTANDO EL COMANDO: {0}", cmd.Index), ex))
            Return Nothing
        End Try

        'SERIALIZE
        Try
            Dim result As List(Of Byte()) = cmd.SerializeResult()
            Return result
        Catch ex As Exception
            cmd.onException("ERROR SERIALIZANDO EL COMANDO: " & cmd.Index())
            pLog.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR SERIALIZANDO EL COMANDO: {0}", cmd.Index), ex))
            For Each bin As Byte() In Comando.ToArray
                pLog.AnyadirMensaje(Convert.ToBase64String(bin) & vbCrLf)
            Next
            Return Nothing
        End Try
    End Function
End Class
