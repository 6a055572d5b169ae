' Declares two plain data classes under strict typing. PanelBounds keeps a rectangle as Double
' left, top, width and height. ButtonColors exposes a settable highlight Color.
Option Explicit On
Option Strict On

Public Class PanelBounds
    Private Importe As Double
    Private ImporteDolar As Double
    Private ImporteMoneda1 As Double
    Private ImporteMoneda2 As Double

    Public Property Left As Double

    Public Property Top As Double

    Public Property Width As Double

    Public Property Height As Double
End Class

Public Class ButtonColors
    Private ColorBack As Color
    Private ColorFore As Color
    Private Bytes As String

    Public Property HighlightColor As Color
End Class
