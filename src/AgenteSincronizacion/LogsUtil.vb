Imports System.Text

Public NotInheritable Class LogsUtil

    ''' <summary>
    ''' Builds the log text section by section, each in its own Try. A failing piece, such as a
    ''' Nothing TargetSite whose ToString throws, is skipped while the remaining sections are still
    ''' written, and the text ends with two asterisk lines.
    ''' </summary>
    Public Shared Function GenerarCadenaLogExcepcion(Msg As String, e As Exception) As String
        Dim sbStack As New StringBuilder(Msg & vbCrLf)
        ' The line prefix; it is empty, so the {1} slots add nothing.
        Dim TabInicial As String = ""
        Try
            ' In each format, {0} is the CRLF line break, {1} the prefix, and {2} and {3} the
            ' values.
            sbStack.AppendFormat("{1}MENSAJE: {2}{0}STACK:{0}{3}{0}",
                vbCrLf, TabInicial,
                e.Message,
                e.StackTrace)
        Catch ex As Exception
        End Try
        Try
            sbStack.AppendFormat("{1}SOURCE: {2}{0}",
                vbCrLf, TabInicial, e.Source)
        Catch ex As Exception
        End Try
        Try
            sbStack.AppendFormat("{1}TARGETSITE: {2}{0}",
                vbCrLf, TabInicial, e.TargetSite.ToString)
        Catch ex As Exception
        End Try
        Try
            ' Only one level of InnerException is written; deeper chains are not followed.
            If e.InnerException IsNot Nothing Then
                Try
                    sbStack.AppendFormat("{1}INNER EXCEPTION MENSAJE: {2}{0}STACK:{0}{3}{0}",
                        vbCrLf, TabInicial,
                        e.InnerException.Message,
                        e.InnerException.StackTrace)
                Catch ex As Exception
                End Try
                Try
                    sbStack.AppendFormat("{1}INNER EXCEPTION SOURCE: {2}{0}",
                         vbCrLf, TabInicial, e.InnerException.Source)
                Catch ex As Exception
                End Try
                Try
                    sbStack.AppendFormat("{1}INNER EXCEPTION TARGETSITE: {2}{0}",
                        vbCrLf, TabInicial, e.InnerException.TargetSite.ToString)
                Catch ex As Exception
                End Try
            Else
                Try
                    sbStack.AppendFormat("{1}INNER EXCEPTION -> NOTHING{0}", vbCrLf, TabInicial)
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
        Try
            ' WorkingSet is in bytes, and dividing by 1024*1024 gives megabytes as a Double. For
            ' example, 52428800 bytes is shown as 50MB.
            sbStack.AppendFormat("{1} -> Memoria usada por contexto: {2}MB {0}", vbCrLf, TabInicial, My.Application.Info.WorkingSet / (1024 * 1024))
        Catch ex As Exception
        End Try
        sbStack.AppendLine("*************************************FIN EXCEPCION*********************************************************")
        sbStack.AppendLine("***********************************************************************************************************")
        Return sbStack.ToString
    End Function

End Class
