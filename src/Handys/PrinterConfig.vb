''' <summary>
''' Physical printer definition: two print modes, a byte offset slot, and switches for totals,
''' header, footer, paper cut and duplicate copies.
''' </summary>
Public Class PrinterConfig
#Region "DEFINICION DE LA IMPRESORA FISICA"

  Public _primaryMode As PrintMode
  Public _secondaryMode As PrintMode
  Public _byteOffset As ByteOffset
  Public _showTotals As Boolean
  Public _showHeader As Boolean
  Public _showFooter As Boolean
  Public _cutPaper As Boolean
  Public _printDuplicate As Boolean

  Public Enum PrintMode As Integer
    Index0 = 0
    Index1 = 1
    Index2 = 2
    Index3 = 3
  End Enum

  ''' <summary>
  ''' Four series reuse two value sets: A and C run 0–60 and B and D run 1–61, all in steps of 4, so
  ''' SlotA8 = SlotC8 = 8 and SlotB9 = SlotD9 = 9. Enum.ToString for a shared value may return
  ''' either name, so compare values.
  ''' </summary>
  Public Enum ByteOffset As Integer
    SlotA0 = 0
    SlotA4 = 4
    SlotA8 = 8
    SlotA12 = 12
    SlotA16 = 16
    SlotA20 = 20
    SlotA24 = 24
    SlotA28 = 28
    SlotA32 = 32
    SlotA36 = 36
    SlotA40 = 40
    SlotA44 = 44
    SlotA48 = 48
    SlotA52 = 52
    SlotA56 = 56
    SlotA60 = 60

    SlotB1 = 1
    SlotB5 = 5
    SlotB9 = 9
    SlotB13 = 13
    SlotB17 = 17
    SlotB21 = 21
    SlotB25 = 25
    SlotB29 = 29
    SlotB33 = 33
    SlotB37 = 37
    SlotB41 = 41
    SlotB45 = 45
    SlotB49 = 49
    SlotB53 = 53
    SlotB57 = 57
    SlotB61 = 61

    SlotC0 = 0
    SlotC4 = 4
    SlotC8 = 8
    SlotC12 = 12
    SlotC16 = 16
    SlotC20 = 20
    SlotC24 = 24
    SlotC28 = 28
    SlotC32 = 32
    SlotC36 = 36
    SlotC40 = 40
    SlotC44 = 44
    SlotC48 = 48
    SlotC52 = 52
    SlotC56 = 56
    SlotC60 = 60

    SlotD1 = 1
    SlotD5 = 5
    SlotD9 = 9
    SlotD13 = 13
    SlotD17 = 17
    SlotD21 = 21
    SlotD25 = 25
    SlotD29 = 29
    SlotD33 = 33
    SlotD37 = 37
    SlotD41 = 41
    SlotD45 = 45
    SlotD49 = 49
    SlotD53 = 53
    SlotD57 = 57
    SlotD61 = 61
  End Enum
#End Region

End Class
