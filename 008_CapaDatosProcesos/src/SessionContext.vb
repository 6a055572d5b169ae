Public Class SessionContext

    Public Class SessionItem
        Private _value As Object
        ''' <summary>
        ''' A stored Nothing and a missing value both leave _value as Nothing. Read _isSet to tell
        ''' them apart.
        ''' </summary>
        Private _isSet As Boolean
    End Class

    Public Class SessionEntry
        Private _id As Integer
        Private _name As String
    End Class

End Class
