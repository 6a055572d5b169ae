''' <summary>
''' Holds a printer's options in private fields: 24 integers, three texts and five flags. Only the
''' duplex and color flags can be read from outside, through read-only properties, so no caller can
''' change any option through this class.
''' </summary>
Public Class PrinterOptions

    Private optionValue01 As Integer
    Private optionValue02 As Integer
    Private optionText1 As String
    Private optionValue03 As Integer
    Private optionValue04 As Integer
    Private optionValue05 As Integer
    Private optionValue06 As Integer
    Private optionValue07 As Integer
    Private optionValue08 As Integer
    Private optionValue09 As Integer
    Private optionValue10 As Integer
    Private optionText2 As String
    Private optionValue11 As Integer
    Private optionValue12 As Integer
    Private optionValue13 As Integer
    Private optionValue14 As Integer
    Private optionValue15 As Integer
    Private optionValue16 As Integer
    Private optionValue17 As Integer
    Private optionValue18 As Integer
    Private optionText3 As String
    Private optionValue19 As Integer
    Private optionValue20 As Integer
    Private optionValue21 As Integer
    Private optionValue22 As Integer
    Private optionValue23 As Integer
    Private optionValue24 As Integer
    Private optionFlag1 As Boolean
    Private optionFlag2 As Boolean
    Private duplexEnabled As Boolean
    Private colorEnabled As Boolean
    Private optionFlag3 As Boolean


    Public ReadOnly Property IsDuplexEnabled() As Boolean
        Get
            Return duplexEnabled
        End Get
    End Property
    Public ReadOnly Property IsColorEnabled() As Boolean
        Get
            Return colorEnabled
        End Get
    End Property

End Class
