' Declares part of the salon layout form's state: the chosen table shape and direction, two
' integer lists, a modification flag, a selection colour and the enums these fields use.
Partial Public Class SalonLayoutForm

    Private mFormaMesa As TableShape
    Private mDireccion As Direction

    Private ReadOnly mListaHabDis1 As List(Of Integer)
    Private ReadOnly mListaHabDis2 As List(Of Integer)

    Private mModifMesa As Boolean

    Private ReadOnly mColorSeleccion As Color

    Private mobjetoseleccionadoVerde As Boolean

    Private Enum TableShape As Integer
        Square = 0
        Round = 1
        Rectangle = 2
        Oval = 3
    End Enum

    ''' <summary>
    ''' Eight compass points numbered clockwise from North, 0 to 7, stored as Short.
    ''' </summary>
    Private Enum Direction As Short
        North = 0
        NorthEast = 1
        East = 2
        SouthEast = 3
        South = 4
        SouthWest = 5
        West = 6
        NorthWest = 7
    End Enum

End Class
