' The turn display's kinds of announcement (not among the files), from their callers: the
' Voces table holds "SIN VOZ" and "SONIDO ÚNICO" under these indexes, installed voices from 1
' on (FormSegundaPantalla.Seleccionar: above 0 a voice, 0 a single sound file).
Public Class Pantallas

    Public Enum TipoVoz As Short
        SinVoz = -1
        SonidoÚnico = 0
    End Enum

End Class
