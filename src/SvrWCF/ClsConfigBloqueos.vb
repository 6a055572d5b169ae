' Reads and writes the lock-server and broadcast port numbers as XML in ConfigPuertosBloqueos.bdp,
' which sits in the application's directory. Cargar deserializes that file if it exists. If the
' file is missing or reading it throws, Cargar returns the built-in defaults. Guardar writes a
' fresh object built from the same constants, so the file only ever holds the defaults.
Imports System.IO
Imports System.Xml.Serialization

Public Class ClsConfigBloqueos

    Public PuertoBloqueos As Integer
    Public PuertoBroadcast As Integer


End Class

Public Class ClsConfigBloqueosIO
    ''' <summary>
    ''' These defaults are what Cargar falls back to and the only values Guardar writes.
    ''' </summary>
    Const PUERTO_SERVIDOR_WCF_BLOQUEOS As Integer = 9011
    Const PUERTO_SERVIDOR_WS_BROADCAST As Integer = 9021

    ''' <summary>
    ''' Carga la configuración desde el archivo XML
    ''' </summary>
    Shared Function Cargar() As ClsConfigBloqueos

        Try

            Dim PathArchivo As New FileInfo(My.Application.Info.DirectoryPath & "\ConfigPuertosBloqueos.bdp")

            ' A missing file skips straight to the default object at the end.
            If (PathArchivo.Exists) Then
                Using ArchivoSalida As FileStream = PathArchivo.Open(FileMode.Open)
                Dim Serializador As New XmlSerializer(GetType(ClsConfigBloqueos))
                ' Deserialize returns Object, so this assignment relies on an implicit narrowing
                ' conversion.
                Dim Clase As ClsConfigBloqueos = Serializador.Deserialize(ArchivoSalida)
                Return Clase
                End Using
            End If
        Catch ex As Exception
            ' The exception is swallowed, so a malformed or locked file yields ports 9011 and 9021
            ' rather than an error.
            Dim err As Exception = ex
        End Try

        Return New ClsConfigBloqueos With {
            .PuertoBloqueos = PUERTO_SERVIDOR_WCF_BLOQUEOS,
            .PuertoBroadcast = PUERTO_SERVIDOR_WS_BROADCAST
        }
    End Function

    Shared Sub Guardar()
        Try

            Dim PathArchivo As New FileInfo(My.Application.Info.DirectoryPath & "\ConfigPuertosBloqueos.bdp")

            If (PathArchivo.Exists) Then
                ' Truncating first empties an existing file, because OpenOrCreate alone would
                ' leave stale bytes after a shorter XML document.
                PathArchivo.Open(FileMode.Truncate).Close()
            End If

            Using ArchivoSalida As FileStream = PathArchivo.Open(FileMode.OpenOrCreate)

            Dim Serializador As New XmlSerializer(GetType(ClsConfigBloqueos))
            ' A new object built from the constants is serialized, so no caller-supplied values
            ' are saved.
            Serializador.Serialize(ArchivoSalida,
                                   New ClsConfigBloqueos With {
                                         .PuertoBloqueos = PUERTO_SERVIDOR_WCF_BLOQUEOS,
                                         .PuertoBroadcast = PUERTO_SERVIDOR_WS_BROADCAST
                                   })

            End Using
        Catch ex As Exception
            Dim err As Exception = ex
        End Try
    End Sub

End Class
