''' <summary>
''' Holds 72 points per inch and flags that are single-bit powers of two from 1 to 128, so they
''' combine with Or.
''' </summary>
Public Class PrinterConstants

    Public Const PointsPerInch As Double = 72.0

    Public Enum PrinterFlags As Integer
        PrinterFlagsOne = 1
        PrinterFlagsTwo = 2
        PrinterFlagsFour = 4
        PrinterFlagsEight = 8
        PrinterFlagsSixteen = 16
        PrinterFlagsThirtyTwo = 32
        PrinterFlagsSixtyFour = 64
        PrinterFlagsOneTwentyEight = 128
    End Enum

End Class
