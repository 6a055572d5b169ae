''' <summary>
''' Three plain data holders with no logic between them: TextValues carries five independent string
''' slots, ItemRecord2 carries a record whose text is reached through Value, and ItemContainer
''' groups ItemRecord2 instances in a list. Nothing here validates, copies or defaults values, so
''' every string and the list stay Nothing until a caller assigns them.
''' </summary>
Public Class TextValues

    Private _firstText As String
    Private _secondText As String
    Private _thirdText As String
    Private _fourthText As String
    Private _fifthText As String

    Public Property FirstText() As String
        Get
            Return _firstText
        End Get
        Set(ByVal value As String)
            _firstText = value
        End Set
    End Property
    Public Property SecondText() As String
        Get
            Return _secondText
        End Get
        Set(ByVal value As String)
            _secondText = value
        End Set
    End Property
    Public Property ThirdText() As String
        Get
            Return _thirdText
        End Get
        Set(ByVal value As String)
            _thirdText = value
        End Set
    End Property
    Public Property FourthText() As String
        Get
            Return _fourthText
        End Get
        Set(ByVal value As String)
            _fourthText = value
        End Set
    End Property
    Public Property FifthText() As String
        Get
            Return _fifthText
        End Get
        Set(ByVal value As String)
            _fifthText = value
        End Set
    End Property
End Class

Public Class ItemRecord2
    Private _value As String
    Private _secondValue As String
    Private _thirdValue As String
    Private _flag As Boolean
    Public Property Value() As String
        Get
            Return _value
        End Get
        Set(ByVal value As String)
            _value = value
        End Set
    End Property
End Class

Public Class ItemContainer

    ''' <summary>
    ''' The list is held by reference. Items returns the same instance that was assigned, so adding
    ''' to the returned list changes this container. Reading Items before any assignment yields
    ''' Nothing.
    ''' </summary>
    Private _items As List(Of ItemRecord2)
    Public Property Items() As List(Of ItemRecord2)
        Get
            Return _items
        End Get
        Set(ByVal value As List(Of ItemRecord2))
            _items = value
        End Set
    End Property
End Class
