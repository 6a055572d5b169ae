Friend Class InfoVersion
    ''' <summary>
    ''' false para la version oficial. true para la versión de homologación.
    ''' </summary>
    Friend Shared EsVersionHomologacion As Boolean = False

    '@ Actualizable
    Friend Shared MajorVersion As Integer = 39   'Versión
    Friend Shared MinorVersion As Integer = 3
    Friend Shared Revision As String = ""
    Friend Shared Id As Integer = 759 'Codigo de la versión.
    Friend Shared BuildDate As Date = #10/21/2026#
    Friend Shared AppDefecto As String = ""
    Friend Shared Function VersionSubversion1() As String
        ' The minor part is always "1", whatever MinorVersion holds; MajorVersion 39 gives "39.1".
        Return String.Format("{0}.1", MajorVersion)
    End Function

End Class
