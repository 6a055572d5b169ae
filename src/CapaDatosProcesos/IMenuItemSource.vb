''' <summary>
''' A contract exposing the current menu item as a Short-backed enumeration of fourteen contiguous
''' values, 0 to 13; an unset value reads as MenuItemKindZero.
''' </summary>
Public Interface IMenuItemSource
    ReadOnly Property CurrentItem As MenuItemKind

    Enum MenuItemKind As Short
        MenuItemKindZero = 0
        MenuItemKindOne = 1
        MenuItemKindTwo = 2
        MenuItemKindThree = 3
        MenuItemKindFour = 4
        MenuItemKindFive = 5
        MenuItemKindSix = 6
        MenuItemKindSeven = 7
        MenuItemKindEight = 8
        MenuItemKindNine = 9
        MenuItemKindTen = 10
        MenuItemKindEleven = 11
        MenuItemKindTwelve = 12
        MenuItemKindThirteen = 13
    End Enum
End Interface
