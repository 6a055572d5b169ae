''' <summary>
''' Command 103 sends one UTF-8 string, Comando, and returns one UTF-8 string, CadenaError. Each
''' travels as a one-entry byte-array list and is read back from index 0, and a Nothing field
''' arrives as an empty string. onException stores an "EXCEPCIÓN: "-prefixed message in CadenaError,
''' so the message travels back in the result. Execute is an empty Overridable hook; through its
''' ByRef flag a derived class can ask for the connection to be closed. onSessionClosed is also an
''' empty Overridable hook.
''' </summary>
Public Class CmdDTO103_CloseConnection
    Implements ICommandDTO

    Public Comando As String
    Public CadenaError As String

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 103
    End Function

    Public Sub onException(msg As String) Implements ICommandDTO.onException
        Me.CadenaError = "EXCEPCIÓN: " & msg
    End Sub

    Public Overridable Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'VACIO - IMPLEMENTAR EN LA CLASE QUE HACE HERENCIA
    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed
        'VACIO - IMPLEMENTAR EN LA CLASE QUE HACE HERENCIA
    End Sub

    Public Function SerializeRequest() As System.Collections.Generic.List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim listBytes As New List(Of Byte())
        listBytes.Add(BitConverterStringSafe.GetBytes(Me.Comando))
        Return listBytes
    End Function

    Public Sub DeserializeRequest(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Me.Comando = BitConverterStringSafe.GetString(values(0))
    End Sub

    Public Function SerializeResult() As System.Collections.Generic.List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim listBytes As New List(Of Byte())
        listBytes.Add(BitConverterStringSafe.GetBytes(Me.CadenaError))
        Return listBytes
    End Function

    Public Sub DeserializeResult(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeResult
        Me.CadenaError = BitConverterStringSafe.GetString(values(0))
    End Sub
End Class
