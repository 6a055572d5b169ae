''' <summary>
''' Holds five text properties backed by private fields and a shared lookup that turns an integer
''' code into a negative offset. The properties only store and return their strings, and
''' SelectOffset uses no instance state, so it can be called without an object.
''' </summary>
Public Class OffsetCalculator

    Private mTextOne As String
    Private mTextTwo As String
    Private mTextThree As String
    Private mTextFour As String
    Private mTextFive As String
    Private mTextSix As String

    Public Property TextOne() As String
        Get
            Return mTextOne
        End Get
        Set(ByVal value As String)
            mTextOne = value
        End Set
    End Property

    Public Property TextTwo() As String
        Get
            Return mTextTwo
        End Get
        Set(ByVal value As String)
            mTextTwo = value
        End Set
    End Property

    Public Property TextThree() As String
        Get
            Return mTextThree
        End Get
        Set(ByVal value As String)
            mTextThree = value
        End Set
    End Property

    Public Property TextFour() As String
        Get
            Return mTextFour
        End Get
        Set(ByVal value As String)
            mTextFour = value
        End Set
    End Property

    Public Property TextFive() As String
        Get
            Return mTextFive
        End Get
        Set(ByVal value As String)
            mTextFive = value
        End Set
    End Property

    ''' <summary>
    ''' Matched codes come from a Select Case table; for example SelectOffset(84) returns -5 and
    ''' SelectOffset(101) returns -60. The listed codes are not contiguous, so 81 or 97 fall through
    ''' to the default.
    ''' </summary>
    Friend Shared Function SelectOffset(x As Integer) As Integer
        Dim code As Integer = x
        Select Case code
            Case 84
                Return -5
            Case 80
                Return -8
            Case 85
                Return -7
            Case 90
                Return -12
            Case 83
                Return -29
            Case 86
                Return -30
            Case 101
                Return -60
            Case 96
                Return -6
            Case 94
                Return -61
            Case 98
                Return -64
            Case 92
                Return -2
            Case 93
                Return -63
            Case 95
                Return -59
            ' Every listed case returns -2 or lower, so -1 marks an unmatched code, including 0
            ' and any negative input.
            Case Else
                Return -1
        End Select
    End Function
End Class
