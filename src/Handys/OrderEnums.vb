''' <summary>
''' Enumerations for order printing; the Flags enums are combined with Or, so members that share
''' bits must be tested by masking rather than HasFlag.
''' </summary>
Public Class OrderEnums
#Region "ENUMS"

  Public Enum QuantityMode As Integer
    Unit = 1
    Group = 2
  End Enum

  Public Enum SizeKind As Integer
    Narrow = 16
    Wide = 44
  End Enum

  <Flags>
  Public Enum PrintFlags As Integer
    Bold = 4
    Italic = 16
    Underline = 32
  End Enum

  ''' <summary>
  ''' Horizontal alignment uses the low two bits (Left 1, Center 2, Right 3) and vertical uses bits
  ''' 4 and 8 (Stretch 12 = Middle Or Bottom); Top and None are 0. Center Or Bottom = 10, and
  ''' because Right = 3, HasFlag(Left) is true for Right too, so compare (value And 3).
  ''' </summary>
  <Flags>
  Public Enum AlignFlags As Integer
    None = 0
    Left = 1
    Center = 2
    Right = 3
    Top = 0
    Middle = 4
    Bottom = 8
    Stretch = 12
    Wrap = 64
  End Enum

  ''' <summary>
  ''' Weight uses values 1–3, size 4–12, color 16–48, and Gray 64 and Black 128 stand alone:
  ''' Emphasis Or MediumSize Or Red = 2 + 8 + 16 = 26.
  ''' </summary>
  <Flags>
  Public Enum StyleFlags As Integer
    NoStyle = 0
    Regular = 1
    Emphasis = 2
    RegularEmphasis = 3
    DefaultSize = 0
    SmallSize = 4
    MediumSize = 8
    LargeSize = 12
    DefaultColor = 0
    Red = 16
    Green = 32
    Blue = 48
    Gray = 64
    Black = 128
  End Enum

  <Flags>
  Public Enum BorderFlags As Integer
    Plain = 0
    Underlined = 4
  End Enum

  <Flags>
  Public Enum FontFlags As Integer
    Normal = 0
    Bold = 2
    Italic = 4
    [Double] = 8
    Tall = 16
    Wide = 32
    Inverse = 64
    Reverse = 128
  End Enum

  ''' <summary>
  ''' Flag3 = 1 Or 2, Flag5 = 1 Or 4 and Flag6 = 2 Or 4, so these overlap single bits; test them by
  ''' equality.
  ''' </summary>
  <Flags>
  Public Enum OptionFlags As Integer
    None = 0
    Flag1 = 1
    Flag2 = 2
    Flag3 = 3
    Flag5 = 5
    Flag6 = 6
    Flag100 = 100
    Flag512 = 512
    Flag1024 = 1024
    Flag2048 = 2048
    Flag4096 = 4096
    Flag8192 = 8192
    Flag32768 = 32768
  End Enum

  Public Enum ZoomLevel As Integer
    Zero = 0
    One = 1
    Two = 2
    Four = 4
    Eight = 8
    Fourteen = 14
    Fifteen = 15
  End Enum

  <Flags>
  Public Enum ToggleFlags As Integer
    None = 0
    Enabled = 1
    Flag64 = 64
    Flag128 = 128
  End Enum

  Public Enum StatusKind As Integer
    Idle = 0
    Started = 1
    Running = 2
    Paused = 3
    Finished = 4
    Cancelled = 5
  End Enum

  ''' <summary>
  ''' No member is 0, so OrderDocument's TipoImpresion field holds 0, neither First nor Second,
  ''' until it is assigned.
  ''' </summary>
  Public Enum ViewMode As Integer
    First = 1
    Second = 2
  End Enum

  Public Enum SortOrder As Integer
    Unknown = -1
    None = 0
    Ascending = 1
    Descending = 2
    Third = 3
    Fourth = 4
    Fifth = 5
    Sixth = 6
  End Enum

  Public Enum LayoutMode As Integer
    Primary = 1
    Secondary = 2
  End Enum

  Public Enum VisibilityMode As Integer
    Hidden = 0
    Visible = 1
  End Enum

  Public Enum SingleOption As Integer
    Only = 1
  End Enum

  Public Enum FilterKind As Integer
    All = 0
    Pending = 1
    Done = 2
    Errors = 3
  End Enum

#End Region

End Class
