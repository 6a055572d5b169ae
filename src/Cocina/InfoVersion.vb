''' <summary>
''' Shared version values. VersionSubversion1 ignores sv and appends a fixed ".1" to the major
''' number, giving "39.1".
''' </summary>
Friend Class InfoVersion
    Friend Shared EsVersionHomologacion As Boolean = False
    Friend Shared v As Integer = 39
    Friend Shared sv As Integer = 3
    Friend Shared r As String = ""
	Friend Shared Id As Integer = 759
	Friend Shared fc As Date = #10/21/2026#
    Friend Shared AppDefecto As String = ""
    Friend Shared Function VersionSubversion1() As String
        Return String.Format("{0}.1", v)
    End Function
End Class
