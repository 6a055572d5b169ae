''' <summary>
''' The vending terminal's licence: no file holds its licence data, so the terminal runs as a
''' demonstration (demo print designs, at most 75 documents a Z, no payment at the counter, no
''' admission consumptions). Nothing here makes or accepts a key.
''' </summary>
Public Module DemoLicense

    Public Function IsDemo() As Boolean
        Return True
    End Function

    Public Function EsValida() As Boolean
        Return Not IsDemo()
    End Function

    Public Function IsEnabled() As Boolean
        Return Not IsDemo()
    End Function

End Module
