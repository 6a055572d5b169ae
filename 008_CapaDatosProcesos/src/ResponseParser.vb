Public Class ResponseParser
    ''' <summary>
    ''' Shared, so one value is held for the whole class, not per instance.
    ''' </summary>
    Private Shared _instance As ResponseParser
    Private _parsedCount As Integer
    Private _position As Integer
    Private _separators As Char()
    Private _buffer As String
    Private _statusPattern As System.Text.RegularExpressions.Regex
    Private _linePattern As System.Text.RegularExpressions.Regex

End Class
