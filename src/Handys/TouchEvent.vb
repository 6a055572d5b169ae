''' <summary>
''' Holds the data of one terminal event: where it came from (TouchSource), the zone touched, any
''' numeric value, the screen mode, why a list box closed, menu definitions, the touch type and
''' press count, the function key and the related ScreenLayout. Its nested enums and MenuDefinition
''' are used as parameter types by the control delegates and Screen fields. MenuDefinition pairs a
''' caption with parallel code and offset arrays.
''' </summary>
Public Class TouchEvent

#Region "Declaraciones"

    Private _source As TouchSource
    Private _code As Integer
    Private _value As Decimal
    Private _zone As TouchZone
    Private _mode As ScreenMode
    Private _closeReason As TxCierreListBox
    Private _menus As MenuDefinition()
    Private _menu As MenuDefinition
    Private _touchType As EldaTor.TOUCH_TYPES
    Private _pressCount As Integer
    Private _functionKey As Byte
    Private _layout As ScreenLayout

#End Region

#Region "Propiedades"

    Public ReadOnly Property PendingCount As Integer

#End Region

#Region "Clases internas"

    Public Enum TxCierreListBox As Integer
        OK = 0
        Aspa = 1
        ItemSel = 2
        MenuCard = 3
        NotClosedYet = 4
        Desconocido = 5
    End Enum

    Public Enum TouchSource As Integer
        Keyboard = 0
        Touch = 1
        Timer = 2
        Device = 3
        Network = 4
        Internal = 5
    End Enum

    Public Enum TouchZone As Integer
        Header = 0
        Body = 1
        Footer = 2
    End Enum

    Public Enum ScreenMode As Integer
        Normal = 0
        Inverted = 1
        Locked = 2
        Hidden = 3
    End Enum

    Public Class MenuDefinition
        Public Caption As String
        Public Codes As Integer()
        Public Offsets As Integer()
    End Class

#End Region

End Class
