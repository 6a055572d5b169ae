''' <summary>
''' Generic container whose only public member is Item, typed by T.
''' </summary>
Public Class Holder(Of T)
    Private _ok As Boolean
    Private _code As Integer

    Public Property Item As T

    Private _text As String
End Class
