' Wraps zTableAdapter for queries. Instead of showing error messages, it appends each failed Fill
' to ConsultasSQL.log in a LogsServidorPrecios folder under the application's startup path.
Imports CapaUtil
Imports System.IO

Friend Class LectorPrecioTableAdapter
    Inherits zTableAdapter

    Public Sub New()
        Me.New(ClsInicializacion.ConexionPorDefecto)
    End Sub
    Public Sub New(ByVal C As zClsAplicacion.ConexBdp.ConexionSQL)
        MyBase.New(C)
        ' Error messages are switched off, so failures surface only through ErrorCodigo and the
        ' log written in Fill.
        MostrarMensajesError = False
    End Sub
    Public Overloads Sub Fill(ByVal dt As DataTable, ByVal sSelect As String, ByVal sFrom As String, ByVal sWhere As String)
        MyBase.Fill(dt, sSelect, sFrom, sWhere, "", False, True, "")
        ' A nonzero ErrorCodigo after the base Fill triggers a log entry. A zero code writes
        ' nothing.
        If ErrorCodigo <> 0 Then
            ' Any exception while creating the folder or writing the file is caught and discarded,
            ' so logging cannot make Fill throw.
            Try
                If Not Directory.Exists(Application.StartupPath & "\LogsServidorPrecios") Then
                    Directory.CreateDirectory(Application.StartupPath & "\LogsServidorPrecios")
                End If
                ' One line per failure: timestamp, code, description, CRLF.
                Dim sDesc As String = String.Format("{0} -> Error: {1} - {2}{3}", DateTime.Now, ErrorCodigo, ErrorDescripcion, vbCrLf)
                My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\LogsServidorPrecios\ConsultasSQL.log", sDesc, True)
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
