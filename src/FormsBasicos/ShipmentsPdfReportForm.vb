' Stores one of three display modes as the current mode.
Option Strict Off
Option Explicit On

Public Class ShipmentsPdfReportForm

    ''' <summary>
    ''' Starts as First because an unassigned enum field holds zero.
    ''' </summary>
    Dim currentMode As DisplayMode

    Enum DisplayMode
        First = 0
        Second = 1
        Third = 2
    End Enum

End Class
