''' <summary>
''' Shared ReadOnly, so only a shared constructor or initializer could ever set it.
''' </summary>
Public Class BuildInfo
    Public Shared ReadOnly _buildVersion As String
End Class
