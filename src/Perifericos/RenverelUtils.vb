' Provides a thread stopper and helpers that pull typed values and structure from a forward-only
' JsonTextReader. Each value getter advances exactly one token, so it must be called right after
' the reader has produced a property name. The iterators track nesting depth so they stop at the
' end of the current object or array, leaving the reader there for the caller's next step.
Imports Newtonsoft.Json

Public Class RenverelUtils

    Public Shared Sub KillThread(Hilo As Threading.Thread, Optional Timespan As Integer = 500)
        If Hilo IsNot Nothing Then
            Try
                ' Waits up to Timespan milliseconds, aborts the thread if it has not stopped, and
                ' swallows any exception; setting Hilo to Nothing affects only the local
                ' parameter.
                Hilo.Join(Timespan)
                If Hilo.ThreadState <> Threading.ThreadState.Stopped Then
                    Hilo.Abort()
                End If
                Hilo = Nothing

            Catch ex As Exception

            End Try
        End If
    End Sub

    Public Shared Function JSON_GetValueInteger(JTR As JsonTextReader) As Integer
        Try
            If JTR.Read Then
                ' Integer tokens are narrowed to Integer and numeric strings are converted, e.g. "
                ' 42 " gives 42. Blank strings, other token types and any conversion or overflow
                ' failure give 0.
                If JTR.TokenType = JsonToken.Integer Then
                    Return JTR.Value
                ElseIf JTR.TokenType = JsonToken.String Then
                    Dim JVal As String = CStr(JTR.Value).Trim
                    If JVal = "" Then Return 0
                    Return JVal
                End If
            End If
            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Shared Function JSON_GetValueString(JTR As JsonTextReader) As String
        Try
            If JTR.Read Then
                If JTR.TokenType = JsonToken.String Then
                    Return JTR.Value
                End If
            End If
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Shared Function JSON_GetValueBoolean(JTR As JsonTextReader) As Boolean
        Try
            ' True only for a nonzero integer or numeric string such as 1 or "1"; any other token,
            ' including a JSON boolean literal, reads as 0 and so gives False.
            If JSON_GetValueInteger(JTR) Then Return True
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function JSON_GetValueDateTime(JTR As JsonTextReader) As Date
        If JTR.Read Then
            ' Only a Date token counts, so this depends on the reader parsing dates; otherwise, or
            ' if conversion fails, FechaMinima is returned. Exceptions from Read itself are not
            ' caught here.
            If JTR.TokenType = JsonToken.Date Then
                Try
                    Return CDate(JTR.Value)
                Catch ex As Exception
                    Return FechaMinima()
                End Try
            End If
        End If
        Return FechaMinima()
    End Function

    Public Shared Function JSON_GetValueDate(JTR As JsonTextReader) As Date
        If JTR.Read Then
            If JTR.TokenType = JsonToken.String Then
                Try
                    Return CDate(CStr(JTR.Value))
                Catch ex As Exception
                    Return FechaMinima()
                End Try
            End If
        End If
        Return FechaMinima()
    End Function

    Public Shared Function FechaMinima() As Date
        Return New DateTime(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc)
    End Function

    Public Shared Function FechaMaxima() As Date
        Return New DateTime(2100, 1, 1, 0, 0, 0, DateTimeKind.Utc)
    End Function

    Public Shared Iterator Function JSON_IterarMiembros(JTR As JsonTextReader, Optional EsObjetoArray As Boolean = False) As IEnumerable(Of String)
        Dim Profundidad As Integer = 0
        If EsObjetoArray Then
            Profundidad = 1
        End If
        While JTR.Read
            ' Depth starts at 1 when the reader already sits on StartObject. Names are yielded
            ' only at depth 1, so nested objects and unread scalar values are stepped over.
            ' Example: {"a":{"b":1},"c":2} yields a and c, then stops on the final EndObject.
            If JTR.Value Is Nothing Then
                If JTR.TokenType = JsonToken.StartObject Then Profundidad += 1
                If JTR.TokenType = JsonToken.EndObject Then Profundidad -= 1
            Else
                If Profundidad = 1 Then
                    If JTR.TokenType = JsonToken.PropertyName Then
                        Yield JTR.Value.ToString
                    End If
                End If
            End If
            If Profundidad = 0 Then Exit While
        End While
    End Function

    Public Shared Iterator Function JSON_IterarArrayObjetos(JTR As JsonTextReader) As IEnumerable(Of JsonTextReader)
        Dim Profundidad As Integer = 0
        While JTR.Read
            If JTR.Value Is Nothing Then
                If JTR.TokenType = JsonToken.StartArray Then Profundidad += 1
                If JTR.TokenType = JsonToken.EndArray Then Profundidad -= 1
                ' Yields the reader on each StartObject. The caller must read that object through
                ' its EndObject before resuming, since only array depth is counted here.
                If JTR.TokenType = JsonToken.StartObject Then
                    Yield JTR
                End If
            End If
            If Profundidad = 0 Then Exit While
        End While
    End Function

    Public Shared Iterator Function JSON_IterarArrayValores(JTR As JsonTextReader) As IEnumerable(Of String)
        Dim Profundidad As Integer = 0
        While JTR.Read
            If JTR.Value Is Nothing Then
                If JTR.TokenType = JsonToken.StartArray Then Profundidad += 1
                If JTR.TokenType = JsonToken.EndArray Then Profundidad -= 1
            Else
                ' Every non-null scalar is yielded as a string. Null and structural tokens are not
                ' yielded, and the loop ends once the outer EndArray brings depth back to 0.
                Yield JTR.Value.ToString
            End If
            If Profundidad = 0 Then Exit While
        End While
    End Function

End Class
