''' <summary>
''' Placement of a print area: a terminal zone, left and top position, width and height, with a 1–3
''' alignment enum.
''' </summary>
Public Class LayoutInfo
#Region "PROPIEDADES"

  Public _zone As OmanTerminal
  Public _left As Integer
  Public _top As Integer
  Public _width As Integer
  Public _height As Integer

#End Region

  Public Enum Alignment As Integer
    Left = 1
    Right = 2
    Center = 3
  End Enum

End Class
