Option Explicit On

''' <summary>
''' Parameter values of the Dibal scale's POS for .NET DirectIO 226 (display parameter): the font
''' (parameter 3) and the effect (parameter 5) of the blocking message on the display. The numbers
''' are the order of the names as the callers list them.
''' </summary>
Public Module Dibal

    Public Enum DIO_PARAM_PARAMETROS_MENSAJE_BLOQUEANTE_DISPLAY_TIPOLETRA
        FONT_7x11 = 0
        FONT_14x19 = 1
    End Enum

    Public Enum DIO_PARAM_PARAMETROS_MENSAJE_BLOQUEANTE_DISPLAY_EFECTO
        NORMAL = 0
    End Enum

End Module
